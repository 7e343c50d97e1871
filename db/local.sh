# Shared by start.sh and test.sh: the local PostgreSQL cluster and the role timeline/timeline that
# the program's connection string uses.
come_postgres() {
  if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else sudo -u postgres "$@"; fi
}
avvia_postgresql() {
  pg_lsclusters -h | while read -r versione cluster _ stato _; do
    if [ "$stato" = down ]; then
      if [ "$(id -u)" = 0 ]; then pg_ctlcluster "$versione" "$cluster" start; else sudo pg_ctlcluster "$versione" "$cluster" start; fi
    fi
  done
}
crea_ruolo() {
  if [ "$(come_postgres psql -tAc "select 1 from pg_roles where rolname = 'timeline'")" != 1 ]; then
    come_postgres psql -q -c "create role timeline login password 'timeline'"
  fi
}

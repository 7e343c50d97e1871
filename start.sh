#!/usr/bin/env bash
# Builds Timeline2, starts the local PostgreSQL cluster if it is down, creates the database timeline
# from db/schema.sql with the stand-in data of stubs/data.sql when it is missing, and starts the
# program under Mono.
set -euo pipefail
cd "$(dirname "$0")"
source ./db/local.sh

dotnet build src/Timeline2.vbproj -c Release -nologo -v q

avvia_postgresql
crea_ruolo
if [ "$(come_postgres psql -tAc "select 1 from pg_database where datname = 'timeline'")" != 1 ]; then
  come_postgres createdb -O timeline timeline
  PGPASSWORD=timeline psql -h localhost -U timeline -d timeline -v ON_ERROR_STOP=1 -q -f db/schema.sql -f stubs/data.sql
fi

cd src/bin/Release/net48
MONO_IOMAP=all exec mono Timeline2.exe

#!/usr/bin/env bash
# Builds Timeline2 and its tests, creates the test database timeline_test from db/schema.sql and
# runs the tests under Mono and Xvfb. Prints "N passed, N failed" and fails when a test fails.
set -euo pipefail
cd "$(dirname "$0")"
source ./db/local.sh

dotnet build tests/Timeline2.Tests/Timeline2.Tests.vbproj -c Release -nologo -v q

avvia_postgresql
crea_ruolo
come_postgres dropdb --if-exists timeline_test
come_postgres createdb -O timeline timeline_test
PGPASSWORD=timeline psql -h localhost -U timeline -d timeline_test -v ON_ERROR_STOP=1 -q -f db/schema.sql

log=$(mktemp)
runner=$(ls ~/.nuget/packages/xunit.runner.console/*/tools/net48/xunit.console.exe | tail -n 1)
cd tests/Timeline2.Tests/bin/Release/net48
set +e
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" Timeline2.Tests.dll -parallel none 2>&1 | tee "$log"
rc=${PIPESTATUS[0]}
set -e
sommario=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$log" | tail -n 1)
if [ -z "$sommario" ]; then echo "0 passed, 1 failed"; exit 1; fi
read -r totale errori falliti saltati <<<"$(echo "$sommario" | tr -dc '0-9 ' | tr -s ' ')"
echo "$((totale - errori - falliti - saltati)) passed, $((errori + falliti)) failed"
exit "$rc"

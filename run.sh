#!/usr/bin/env bash
# Starts PostgreSQL with the program's database (made and loaded from src/schema.sql the first
# time), then builds and starts the program under Mono. "./run.sh test" runs the tests instead.
set -euo pipefail
cd "$(dirname "$0")"
# A server that was ended without its own stop leaves its socket's lock file, which keeps it from starting again.
service postgresql status >/dev/null || rm -f /var/run/postgresql/.s.PGSQL.*.lock
service postgresql start >/dev/null
sql() { runuser -u postgres -- psql -qtAc "$1"; }
[ "$(sql "SELECT 1 FROM pg_roles WHERE rolname = 'hrm'")" = 1 ] || sql "CREATE ROLE hrm LOGIN PASSWORD 'hrm'"
for db in hrm hrm_test; do
  if [ "$(sql "SELECT 1 FROM pg_database WHERE datname = '$db'")" != 1 ]; then
    sql "CREATE DATABASE $db OWNER hrm"
    PGPASSWORD=hrm psql -q -h localhost -U hrm -d "$db" -v ON_ERROR_STOP=1 -f src/schema.sql
  fi
done
if [ "${1:-}" = test ]; then
  exec dotnet test tests/hrm.Tests
fi
dotnet build src -v q -nologo
MONO_IOMAP=all exec mono src/bin/Debug/net48/hrm.exe

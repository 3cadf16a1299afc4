#!/bin/bash
# Starts the F24 screen on a company of the sample data: bash run.sh [company] [yyyymmnnnn]
# It starts PostgreSQL, creates and loads the database the first time, builds the program and runs
# it under Mono (under xvfb-run when there is no display).
set -e
cd "$(dirname "$0")"
DITTA="${1:-DEMO}"
pg_ctlcluster 15 main start 2>/dev/null || true
for i in $(seq 1 30); do pg_isready -q -h localhost && break; sleep 1; done
if ! su postgres -c "psql -tAc \"SELECT 1 FROM pg_roles WHERE rolname='sytavan'\"" | grep -q 1; then
  su postgres -c "psql -qc \"CREATE ROLE sytavan LOGIN CREATEDB PASSWORD 'sytavan'\""
fi
if ! su postgres -c "psql -tAc \"SELECT 1 FROM pg_database WHERE datname='sytavan'\"" | grep -q 1; then
  su postgres -c "createdb -O sytavan sytavan"
  PGPASSWORD=sytavan psql -h localhost -U sytavan -d sytavan -q -v ON_ERROR_STOP=1 -f src/F24.sql -f stubs/data/sample.sql
fi
dotnet build src/SytaVan.vbproj -c Release -v q -nologo
cd src/bin/Release/net48
export MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a -s "-screen 0 1280x900x24" mono SytaVan.exe "$DITTA" ${2:+"$2"}
fi
exec mono SytaVan.exe "$DITTA" ${2:+"$2"}

#!/usr/bin/env bash
# Starts PostgreSQL on this machine and creates the database internalsales, owned by the role
# fennoren, from src/App_Data/InternalSales.sql. Run it again at will: it keeps what is there.
set -euo pipefail
cd "$(dirname "$0")"
ver=$(ls /usr/lib/postgresql | sort -n | tail -n 1)
pg_lsclusters -h | grep -q "^$ver main" || pg_createcluster "$ver" main
pg_ctlcluster "$ver" main status > /dev/null || pg_ctlcluster "$ver" main start
as_postgres() { su postgres -c "psql -v ON_ERROR_STOP=1 -tAc \"$1\""; }
[ "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'fennoren'")" = 1 ] ||
  as_postgres "CREATE ROLE fennoren LOGIN PASSWORD 'fennoren'"
[ "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'internalsales'")" = 1 ] ||
  as_postgres "CREATE DATABASE internalsales OWNER fennoren"
PGOPTIONS="-c client_min_messages=warning" PGPASSWORD=fennoren psql -h localhost -U fennoren -d internalsales -v ON_ERROR_STOP=1 -q \
  -f src/App_Data/InternalSales.sql

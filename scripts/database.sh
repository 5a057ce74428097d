#!/usr/bin/env bash
# Starts PostgreSQL on this machine when it is not running, and creates the database (sytavan, or
# the one named by the first argument) with its schema (src/Database/schema.sql) when it is not
# there yet.
set -euo pipefail
here=$(cd "$(dirname "$0")/.." && pwd)
db=${1:-sytavan}
as_postgres() { if [ "$(id -u)" = 0 ]; then su postgres -s /bin/sh -c "$1"; else sudo -u postgres sh -c "$1"; fi; }
if ! pg_isready -q -h localhost; then
  cluster=$(pg_lsclusters -h | awk 'NR==1 {print $1" "$2}')
  if [ "$(id -u)" = 0 ]; then pg_ctlcluster $cluster start; else sudo pg_ctlcluster $cluster start; fi
  for _ in $(seq 30); do pg_isready -q -h localhost && break; sleep 1; done
fi
if [ "$(as_postgres "psql -tAc \"SELECT 1 FROM pg_roles WHERE rolname = 'sytavan'\"")" != 1 ]; then
  as_postgres "psql -qc \"CREATE ROLE sytavan LOGIN PASSWORD 'sytavan'\""
fi
if [ "$(as_postgres "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = '$db'\"")" != 1 ]; then
  as_postgres "psql -qc 'CREATE DATABASE $db OWNER sytavan'"
  PGPASSWORD=sytavan psql -q -h localhost -U sytavan -d "$db" -v ON_ERROR_STOP=1 -f "$here/src/Database/schema.sql"
fi

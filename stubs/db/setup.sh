#!/usr/bin/env bash
# Starts the local PostgreSQL that stands in for the suite's database server and, when the
# database mt0205 is missing (or with --reset), creates it from schema.sql, data.sql and sample.sql.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)

as_postgres() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else sudo -u postgres "$@"; fi; }

read -r ver name <<<"$(pg_lsclusters --no-header | awk 'NR==1 {print $1, $2}')"
if ! pg_lsclusters --no-header | awk 'NR==1 {print $4}' | grep -q online; then
  if [ "$(id -u)" = 0 ]; then pg_ctlcluster "$ver" "$name" start; else sudo pg_ctlcluster "$ver" "$name" start; fi
fi

fresh=0
if ! as_postgres psql -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'mt0205'" | grep -q 1; then
  as_postgres psql -qc "CREATE ROLE mt0205 LOGIN PASSWORD 'mt0205'"
fi
if ! as_postgres psql -tAc "SELECT 1 FROM pg_database WHERE datname = 'mt0205'" | grep -q 1; then
  as_postgres createdb -O mt0205 mt0205
  fresh=1
fi
if [ "$fresh" = 1 ] || [ "${1:-}" = "--reset" ]; then
  for f in schema.sql data.sql sample.sql; do
    PGPASSWORD=mt0205 psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U mt0205 -d mt0205 -f "$here/$f"
  done
fi

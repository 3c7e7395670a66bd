#!/bin/bash
# Starts the local PostgreSQL 15 (as root), makes the "store" role and database where they are
# missing, and loads the schema and procedures of src/Store.sql, then any SQL file named after it.
set -e
pg_lsclusters -h 15 main | grep -q online || pg_ctlcluster 15 main start
psql_postgres() { su postgres -c "psql -q -v ON_ERROR_STOP=1 $*"; }
psql_postgres -tAc "\"SELECT 1 FROM pg_roles WHERE rolname = 'store'\"" | grep -q 1 ||
    psql_postgres -c "\"CREATE ROLE store LOGIN PASSWORD 'store'\""
psql_postgres -tAc "\"SELECT 1 FROM pg_database WHERE datname = 'store'\"" | grep -q 1 ||
    psql_postgres -c "\"CREATE DATABASE store OWNER store\""
for sql in "$(dirname "$0")/src/Store.sql" "$@"; do
    PGPASSWORD=store PGOPTIONS="-c client_min_messages=warning" psql -q -v ON_ERROR_STOP=1 -h localhost -U store -d store -f "$sql"
done

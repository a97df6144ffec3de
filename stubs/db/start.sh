#!/usr/bin/env bash
# Starts the PostgreSQL cluster that stands in for the company's Oracle database, creates the
# role and the database of src/INI/MT1208.ini when missing, and loads schema and seed into an
# empty database. Run as root (Debian's postgresql package, cluster 15/main).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
pg_lsclusters -h | grep -q online || pg_ctlcluster 15 main start
psql_su() { su postgres -c "psql -v ON_ERROR_STOP=1 -qtA $*"; }
[ "$(psql_su "-c \"SELECT 1 FROM pg_roles WHERE rolname = 'mt1208'\"")" = 1 ] ||
    psql_su "-c \"CREATE ROLE mt1208 LOGIN PASSWORD 'mt1208'\""
[ "$(psql_su "-c \"SELECT 1 FROM pg_database WHERE datname = 'mt1208'\"")" = 1 ] ||
    psql_su "-c \"CREATE DATABASE mt1208 OWNER mt1208 ENCODING 'UTF8' TEMPLATE template0\""
export PGPASSWORD=mt1208
db() { psql -v ON_ERROR_STOP=1 -qtA -h 127.0.0.1 -U mt1208 -d mt1208 "$@"; }
if [ "$(db -c "SELECT count(*) FROM pg_tables WHERE tablename = 'siire'")" = 0 ]; then
    db -f "$here/schema.sql"
    db -f "$here/seed.sql"
fi

#!/usr/bin/env bash
# Stand-in for SQL Server (Sello and Subiekt GT): starts this machine's PostgreSQL and makes
# both databases, where they are missing, for the connection strings in app.config.
set -e
cd "$(dirname "$0")"
pg_ctlcluster 15 main start 2>/dev/null || true
until pg_isready -q -h 127.0.0.1; do sleep 1; done
sql() { su postgres -c "psql -qtA -v ON_ERROR_STOP=1 -c \"$1\""; }
[ -n "$(sql "SELECT 1 FROM pg_roles WHERE rolname = 'jk'")" ] || sql "CREATE ROLE jk LOGIN PASSWORD 'jk'"
for db in sello subiektgt; do
  [ -z "$(sql "SELECT 1 FROM pg_database WHERE datname = '$db'")" ] || continue
  sql "CREATE DATABASE $db OWNER jk"
  cat tsql.sql $db.sql | PGPASSWORD=jk psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U jk -d $db
done

#!/bin/bash
# Stand-in set-up for the program's database (see stubs/ServiceReference1): starts PostgreSQL,
# creates role welvirex (password welvirex) and the database when missing, and loads
# stubs/ServiceReference1/compat.sql, src/App_Data/schema.sql and src/App_Data/seed.sql when the
# tables are missing. Idempotent; runs as root. Database name: $WELVIREX_DBNAME (default welvirex).
# Usage: bash stubs/db.sh [--reset]   (--reset drops and recreates the database first)
set -e
cd "$(dirname "$0")/.."
DB="${WELVIREX_DBNAME:-welvirex}"
psql_pg() { su postgres -c "psql -X -q -v ON_ERROR_STOP=1 $*"; }

if ! pg_lsclusters -h | grep -q .; then
  pg_createcluster 15 main
fi
read -r VER NAME _ < <(pg_lsclusters -h | head -1)
pg_ctlcluster "$VER" "$NAME" start >/dev/null 2>&1 || true
for _ in $(seq 30); do su postgres -c "pg_isready -q" && break; sleep 1; done

if [ "$(psql_pg -tAc "\"SELECT 1 FROM pg_roles WHERE rolname='welvirex'\"")" != 1 ]; then
  psql_pg -c "\"CREATE ROLE welvirex LOGIN PASSWORD 'welvirex'\""
fi
if [ "$1" = "--reset" ]; then
  psql_pg -c "\"DROP DATABASE IF EXISTS \\\"$DB\\\" WITH (FORCE)\""
fi
if [ "$(psql_pg -tAc "\"SELECT 1 FROM pg_database WHERE datname='$DB'\"")" != 1 ]; then
  # Turkish ICU collation: LIKE (rewritten to ILIKE) folds İ/i and I/ı as SQL Server's Turkish collation does
  psql_pg -c "\"CREATE DATABASE \\\"$DB\\\" OWNER welvirex TEMPLATE template0 ENCODING 'UTF8' LOCALE 'C.UTF-8' LOCALE_PROVIDER icu ICU_LOCALE 'tr-TR'\""
fi
if [ "$(psql_pg -d "\"$DB\"" -tAc "\"SELECT 1 FROM pg_tables WHERE tablename='welvirex_firma'\"")" != 1 ]; then
  cat stubs/ServiceReference1/compat.sql src/App_Data/schema.sql src/App_Data/seed.sql |
    su postgres -c "psql -X -q -v ON_ERROR_STOP=1 -d \"$DB\" -c 'SET ROLE welvirex' -f -" >/dev/null
fi

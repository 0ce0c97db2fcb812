#!/usr/bin/env bash
# Starts Debian's PostgreSQL on this machine and loads stubs/sqlserver.sql and stubs/access.sql into
# the database that the program's "sqlserver" and "access" connections name (127.0.0.1, database,
# user and password welvidor).
set -euo pipefail
cd "$(dirname "$0")"
version=$(ls /usr/lib/postgresql | sort -n | tail -1)
pg_ctlcluster "$version" main start 2>/dev/null || pg_ctlcluster "$version" main status >/dev/null
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
DO $$ BEGIN CREATE ROLE welvidor LOGIN PASSWORD 'welvidor'; EXCEPTION WHEN duplicate_object THEN NULL; END $$;
ALTER ROLE welvidor SET search_path = dbo, public;
SQL
su postgres -c "psql -tAc \"select 1 from pg_database where datname='welvidor'\"" | grep -q 1 || su postgres -c "createdb -O welvidor welvidor"
PGOPTIONS='-c client_min_messages=warning' PGPASSWORD=welvidor psql -q -h 127.0.0.1 -U welvidor -d welvidor -v ON_ERROR_STOP=1 -f sqlserver.sql -f access.sql

#!/bin/bash
# Starts the SQL Server stand-in (a TDS server on PostgreSQL) in the background on 127.0.0.1:$SQLSTANDIN_PORT
# (default 1433), after starting PostgreSQL and creating its role and database quatanex when missing.
# Usage: stubs/sqlserver/start.sh [--sample]   (--sample also loads sql/beispieldaten.sql); stop.sh stops it.
# PGSTANDIN may name another PostgreSQL connection (Npgsql connection string).
set -e
here="$(cd "$(dirname "$0")" && pwd)"
port="${SQLSTANDIN_PORT:-1433}"
"$here/stop.sh"
command -v pg_ctlcluster >/dev/null || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq postgresql >/dev/null; }
# A cluster started here is stopped again by stop.sh --all.
pg_lsclusters -h | grep -q ' online' || { pg_ctlcluster 15 main start && mkdir -p "$here/bin" && touch "$here/bin/postgresql-started"; }
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
DO $$ BEGIN IF NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'quatanex') THEN CREATE ROLE quatanex LOGIN PASSWORD 'quatanex'; END IF; END $$;
SQL
su postgres -c "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = 'quatanex'\"" | grep -q 1 || su postgres -c "createdb -O quatanex quatanex"
dotnet build "$here/sqlserver.vbproj" -c Release -o "$here/bin/out" -nologo -v q >/dev/null
log="$here/bin/sqlserver-$port.log"
nohup "$here/bin/out/sqlserver" "$port" "$@" > "$log" 2>&1 &
echo $! > "$here/bin/sqlserver-$port.pid"
for i in $(seq 1 120); do
  grep -q '^SQL Server stand-in listening' "$log" && { grep -v '^SQL Server stand-in listening' "$log" >&2 || true; exit 0; }
  kill -0 $! 2>/dev/null || break
  sleep 0.5
done
cat "$log" >&2; echo "SQL Server stand-in did not start" >&2; exit 1

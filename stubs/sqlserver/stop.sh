#!/bin/bash
# Stops the SQL Server stand-in that start.sh started on port $SQLSTANDIN_PORT (default 1433);
# with --all also the PostgreSQL cluster, when start.sh started it.
pidfile="$(cd "$(dirname "$0")" && pwd)/bin/sqlserver-${SQLSTANDIN_PORT:-1433}.pid"
if [ -f "$pidfile" ]; then kill "$(cat "$pidfile")" 2>/dev/null || true; rm -f "$pidfile"; fi
marker="$(dirname "$pidfile")/postgresql-started"
if [ "${1:-}" = "--all" ] && [ -f "$marker" ]; then pg_ctlcluster 15 main stop || true; rm -f "$marker"; fi
exit 0

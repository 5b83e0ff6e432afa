#!/bin/bash
# Stops the SQL Server stand-in that start.sh started on port $SQLSTANDIN_PORT (default 1433).
pidfile="$(cd "$(dirname "$0")" && pwd)/bin/sqlserver-${SQLSTANDIN_PORT:-1433}.pid"
if [ -f "$pidfile" ]; then kill "$(cat "$pidfile")" 2>/dev/null || true; rm -f "$pidfile"; fi
exit 0

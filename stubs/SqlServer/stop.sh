#!/usr/bin/env bash
# Stops the SQL Server stand-in started by start.sh: stop.sh DATA-DIR
set -uo pipefail
pidfile="${1:?usage: stop.sh DATA-DIR}/sqlserver.pid"
[ -f "$pidfile" ] || { echo "SQL Server stand-in not running (no $pidfile)"; exit 0; }
pid="$(cat "$pidfile")"
if kill "$pid" 2>/dev/null; then
  for _ in $(seq 1 40); do kill -0 "$pid" 2>/dev/null || break; sleep 0.25; done
  kill -0 "$pid" 2>/dev/null && kill -9 "$pid" 2>/dev/null
fi
rm -f "$pidfile"
echo "SQL Server stand-in stopped"

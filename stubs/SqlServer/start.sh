#!/usr/bin/env bash
# Starts the SQL Server stand-in in the background: start.sh PORT DATA-DIR [SCHEMA-SCRIPT]
# Builds it when needed, creates DATA-DIR/DrateNex_Office.sqlite from the schema script on first start,
# waits until it accepts connections on 127.0.0.1:PORT and writes DATA-DIR/sqlserver.pid (log: DATA-DIR/sqlserver.log).
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
port="${1:?usage: start.sh PORT DATA-DIR [SCHEMA-SCRIPT]}"
data="${2:?usage: start.sh PORT DATA-DIR [SCHEMA-SCRIPT]}"
schema="${3:-$here/../../src/Schema.sql}"
build="${SQLSTANDIN_BUILD:-${TMPDIR:-/tmp}/sqlserver-standin}"
dll="$build/bin/SqlServer/release/SqlServer.dll"
mkdir -p "$data"
data="$(cd "$data" && pwd)"
pidfile="$data/sqlserver.pid"
log="$data/sqlserver.log"

if [ -f "$pidfile" ] && kill -0 "$(cat "$pidfile")" 2>/dev/null; then
  echo "SQL Server stand-in already running (pid $(cat "$pidfile"))"
  exit 0
fi
if (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then
  echo "port $port on 127.0.0.1 is already in use"; exit 1
fi
if [ ! -f "$dll" ] || [ -n "$(find "$here" -maxdepth 1 \( -name '*.vb' -o -name '*.vbproj' \) -newer "$dll")" ]; then
  dotnet build "$here/SqlServer.vbproj" -c Release --artifacts-path "$build" -clp:ErrorsOnly -nologo >"$build.build.log" 2>&1 \
    || { cat "$build.build.log"; exit 1; }
fi
nohup dotnet "$dll" "$port" "$data/DrateNex_Office.sqlite" "$schema" >>"$log" 2>&1 </dev/null &
echo $! >"$pidfile"
for _ in $(seq 1 120); do
  if ! kill -0 "$(cat "$pidfile")" 2>/dev/null; then
    echo "SQL Server stand-in failed to start; $log says:"; tail -n 20 "$log"; rm -f "$pidfile"; exit 1
  fi
  if (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then
    echo "SQL Server stand-in listening on 127.0.0.1:$port (pid $(cat "$pidfile"), database $data/DrateNex_Office.sqlite)"
    exit 0
  fi
  sleep 0.5
done
echo "SQL Server stand-in did not open port $port in time; see $log"; exit 1

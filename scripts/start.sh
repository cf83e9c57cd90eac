#!/usr/bin/env bash
# Starts the program: the database stand-in first, then the program under Mono (under Xvfb where there is
# no display). The database lives in artifacts/data and stays across starts.
set -euo pipefail
cd "$(dirname "$0")/.."
root=$(pwd)
art="$root/artifacts"
dotnet build src/JalteNix.vbproj --artifacts-path "$art" -nologo -clp:ErrorsOnly
out="$art/bin/JalteNix/debug"
bash scripts/winpaths.sh "$out"
bash stubs/SqlServer/start.sh 14330 "$art/data"
# DATA beside the exe is the database's folder; the program zips it at each start (StartupPath\DATA\).
ln -sfn "$art/data" "$out\\DATA\\"
trap 'bash "$root/stubs/SqlServer/stop.sh" "$art/data"' EXIT
cd "$out"
# --debug: stack traces carry file and line, as the program's loggers expect (see scripts/test.sh).
if [ -n "${DISPLAY:-}" ]; then
  mono --debug JalteNix.exe
else
  xvfb-run -a -s "-screen 0 1366x768x24" mono --debug JalteNix.exe
fi

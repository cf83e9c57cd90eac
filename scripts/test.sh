#!/usr/bin/env bash
# Builds everything and runs the tests under Mono, against the database stand-in and the local service
# stand-ins started (and stopped) here.
# ARTIFACTS (build folder) and TEST_DB_PORT (default 14331) may be set to run beside another build.
set -euo pipefail
cd "$(dirname "$0")/.."
root=$(pwd)
art="${ARTIFACTS:-$root/artifacts}"
export TEST_DB_PORT="${TEST_DB_PORT:-14331}"
dotnet build tests/JalteNix.Tests/JalteNix.Tests.vbproj --artifacts-path "$art" -nologo -clp:ErrorsOnly
out="$art/bin/JalteNix.Tests/debug"
bash scripts/winpaths.sh "$out"
data=$(mktemp -d)
bash stubs/SqlServer/start.sh "$TEST_DB_PORT" "$data"
export SERVICES_STATE="$data/services"
trap 'bash "$root/stubs/services.sh" stop "$SERVICES_STATE"; bash "$root/stubs/SqlServer/stop.sh" "$data"' EXIT
bash stubs/services.sh start "$SERVICES_STATE"
# The runner is copied beside the tests so that Application.StartupPath is the program's output folder.
# A test left waiting on a dialog ends the run after half an hour rather than hold it.
cp "$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')"/xunit.runner.console/2.9.3/tools/net472/{xunit.console.exe,xunit.console.exe.config,xunit.runner.reporters.net452.dll,xunit.runner.utility.net452.dll} "$out"/
cd "$out"
set +e
timeout 1800 xvfb-run -a mono xunit.console.exe JalteNix.Tests.dll -noshadow -parallel none | tee "$data/xunit.log"
rc=${PIPESTATUS[0]}
# Mono's WinForms under Xvfb now and then aborts in native code before the runner sums up; such a run
# (no summary line) is run once more. A run with failing tests has its summary and is not.
if [ "$rc" -ne 0 ] && ! grep -q ' Total:' "$data/xunit.log"; then
  echo "the test runner ended without a summary (exit $rc); running the tests once more on a new database"
  bash "$root/stubs/SqlServer/stop.sh" "$data"
  rm -f "$data/DrateNex_Office.sqlite"
  bash "$root/stubs/SqlServer/start.sh" "$TEST_DB_PORT" "$data"
  timeout 1800 xvfb-run -a mono xunit.console.exe JalteNix.Tests.dll -noshadow -parallel none | tee "$data/xunit.log"
  rc=${PIPESTATUS[0]}
fi
set -e
# The plain closing line: N passed, N failed.
awk -F'[:,]' '/ Total:/ && !/GRAND/ {t+=$2; e+=$4; f+=$6; s+=$8} END {printf "%d passed, %d failed, %d skipped\n", t-f-e-s, f+e, s}' "$data/xunit.log"
exit "$rc"

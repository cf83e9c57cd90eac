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
cp "$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')"/xunit.runner.console/2.9.3/tools/net472/{xunit.console.exe,xunit.console.exe.config,xunit.runner.reporters.net452.dll,xunit.runner.utility.net452.dll} "$out"/
cd "$out"
set +e
# Each test class runs in its own Mono process, so that a class that Mono's WinForms aborts in native code or
# leaves waiting on a dialog (ten minutes) doesn't take the others with it. Mono's WinForms under Xvfb is not
# steady in timing either, so a class that fails or ends without the runner's summary is run once more and
# its second run counts: a broken job fails both.
# mono --debug reads the symbols, so stack traces carry file and line as on .NET: the program's loggers cut them at
# their last "c" (StackTrace.Substring(LastIndexOf("c"))), which without them may be missing and throw.
rc=0
: >"$data/xunit.log"
for cls in $(grep -ho '^Public Class [A-Za-z]*Tests' "$root"/tests/JalteNix.Tests/*.vb | awk '{print $3}'); do
  for try in 1 2; do
    timeout 600 xvfb-run -a mono --debug xunit.console.exe JalteNix.Tests.dll -noshadow -parallel none -class "JalteNix.Tests.$cls" >"$data/$cls.log" 2>&1
    r=$?
    grep -E '^\s+(JalteNix|Discover|Start|Finish)|\[FAIL\]|Assert|Expected|Actual' "$data/$cls.log"
    [ "$r" -eq 0 ] && break
    [ "$try" = 1 ] && echo "$cls: exit $r; running it once more"
  done
  [ "$r" -eq 0 ] || rc=1
  grep ' Total:' "$data/$cls.log" >>"$data/xunit.log" || true
done
set -e
# The plain closing line: N passed, N failed.
awk -F'[:,]' '/ Total:/ && !/GRAND/ {t+=$2; e+=$4; f+=$6; s+=$8} END {printf "%d passed, %d failed, %d skipped\n", t-f-e-s, f+e, s}' "$data/xunit.log"
exit "$rc"

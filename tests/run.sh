#!/usr/bin/env bash
# Builds the program, the controller stand-in and the tests, and runs the tests under Mono in a
# virtual display (the special-mode tests in a second process); prints "N passed, N failed" and
# fails when a test fails.
set -uo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/tests/EW2CSupportSoftware.Tests.vbproj" -nologo -v q || exit 1
dotnet build "$root/stubs/ControllerStandIn/ControllerStandIn.vbproj" -nologo -v q || exit 1
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
cd "$root/tests/bin/Debug/net48"
: > test-output.txt
status=0
for filter in "-notrait Mode=Special" "-trait Mode=Special"; do
  MONO_CONFIG="$root/stubs/mono-config" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x900x24" \
    timeout 1200 mono "$runner" EW2CSupportSoftware.Tests.dll -noappdomain $filter "$@" | tee -a test-output.txt
  [ "${PIPESTATUS[0]}" = 0 ] || status=1
done
count() { grep -oE "$1: [0-9]+" test-output.txt | awk '{s += $2} END {print s + 0}'; }
total=$(count Total); failed=$(( $(count Failed) + $(count Errors) )); skipped=$(count Skipped)
[ "$total" -gt 0 ] || { echo "no test summary"; exit 1; }
echo "$((total - failed - skipped)) passed, $failed failed"
exit "$status"

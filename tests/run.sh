#!/usr/bin/env bash
# Builds the program, the controller stand-in and the tests, and runs the tests under Mono in a
# virtual display; prints "N passed, N failed" and fails when a test fails.
set -uo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/tests/EW2CSupportSoftware.Tests.vbproj" -nologo -v q || exit 1
if [ -f "$root/stubs/ControllerStandIn/ControllerStandIn.vbproj" ]; then
  dotnet build "$root/stubs/ControllerStandIn/ControllerStandIn.vbproj" -nologo -v q || exit 1
fi
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
cd "$root/tests/bin/Debug/net48"
MONO_CONFIG="$root/stubs/mono-config" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x900x24" \
  timeout 1200 mono "$runner" EW2CSupportSoftware.Tests.dll -noappdomain "$@" | tee test-output.txt
status=${PIPESTATUS[0]}
summary=$(grep -E 'Total: [0-9]+' test-output.txt | tail -n 1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<< "$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<< "$summary")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<< "$summary")
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<< "$summary")
if [ -z "$summary" ]; then echo "no test summary"; exit 1; fi
echo "$((total - failed - errors - skipped)) passed, $((failed + errors)) failed"
exit "$status"

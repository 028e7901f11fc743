#!/usr/bin/env bash
# Starts the program together with the controllers' stand-in (not the real device).
# Builds the program and stubs/ControllerStandIn, makes a run folder outside the repository
# (RUN_DIR, default a new folder under /tmp), starts the stand-in there with two simulated units
# (address 0 model 10, address 3 model 72) on a pty linked as COM3, waits for its READY, then
# runs the program in the same folder with MONO_CONFIG=stubs/mono-config (the serial line's
# stand-in). Pick COM3 and OK in the first window. The stand-in's frame log is
# <run folder>/controllers.log. The stand-in is stopped when the program exits.
set -euo pipefail
stubs="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
root="$(dirname "$stubs")"

dotnet build "$root/src/EW2CSupportSoftware.vbproj" -nologo -v q
dotnet build "$stubs/ControllerStandIn/ControllerStandIn.vbproj" -nologo -v q

run="${RUN_DIR:-$(mktemp -d /tmp/ew2c-run.XXXXXX)}"
mkdir -p "$run"
cd "$run"
echo "run folder: $run"

mono "$stubs/ControllerStandIn/bin/Debug/net48/ControllerStandIn.exe" COM3 0:10 3:72 \
    > standin.out 2> controllers.log &
standin=$!
stop_standin() {
    kill "$standin" 2>/dev/null || true
    wait "$standin" 2>/dev/null || true
    rm -f "$run/COM3"
}
trap stop_standin EXIT

for _ in $(seq 100); do
    grep -q '^READY' standin.out 2>/dev/null && break
    kill -0 "$standin" 2>/dev/null || { cat controllers.log >&2; exit 1; }
    sleep 0.2
done
grep -q '^READY' standin.out || { echo "controller stand-in did not start" >&2; exit 1; }
echo "controller stand-in ready: $(head -1 controllers.log)"

program="$root/src/bin/Debug/net48/EW2CSupportSoftware.exe"
export MONO_CONFIG="$stubs/mono-config"
if [ -z "${DISPLAY:-}" ]; then
    xvfb-run -a -s "-screen 0 1280x900x24" mono "$program"
else
    mono "$program"
fi

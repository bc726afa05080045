#!/usr/bin/env bash
# Builds, starts the BusinessLog server stand-in on a data folder (default: data) and then the
# viewer under Mono, in Xvfb when there is no display. Ends when the viewer is closed.
set -euo pipefail
cd "$(dirname "$0")"
data=$(realpath -m "${1:-data}")
dotnet build BusinessLog.slnx -v q -nologo

pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true' EXIT
if [ -z "${DISPLAY:-}" ]; then
    Xvfb :77 -screen 0 1400x900x24 >/dev/null 2>&1 &
    pids+=($!)
    export DISPLAY=:77
    sleep 1
fi
mono stubs/BusinessLogServer/bin/Debug/net48/BusinessLogServer.exe "$data" &
pids+=($!)
sleep 1

cd 002_QuareZa/src/bin/Debug/net48
MONO_IOMAP=all mono QuareZa.exe
# Saving the server in the configuration restarts the viewer as a new process: wait for it too.
while pgrep -f "mono QuareZa.exe" >/dev/null; do sleep 1; done

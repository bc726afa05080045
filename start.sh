#!/usr/bin/env bash
# Builds, starts the BusinessLog server stand-in on a data folder (default: data) and then the
# viewer under Mono, in Xvfb when there is no display. Ctrl+C ends them.
set -euo pipefail
cd "$(dirname "$0")"
data=$(realpath -m "${1:-data}")
dotnet build BusinessLog.slnx -v q -nologo

# Ctrl+C (or the end of this script) stops the server, the viewer and Xvfb.
trap 'kill 0' EXIT
if [ -z "${DISPLAY:-}" ]; then
    Xvfb :77 -screen 0 1920x1080x24 >/dev/null 2>&1 &
    export DISPLAY=:77
    sleep 1
fi
mono stubs/BusinessLogServer/bin/Debug/net48/BusinessLogServer.exe "$data" &
sleep 1
# Saving the server in the configuration restarts the viewer as a new process; the script keeps
# the server running until Ctrl+C.
(cd QuareZa/src/bin/Debug/net48 && MONO_IOMAP=all mono QuareZa.exe) &
wait

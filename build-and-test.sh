#!/usr/bin/env bash
# Builds every part, then runs all tests under Mono (forms need a display: Xvfb is started
# when there is none).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build BusinessLog.slnx
if [ -z "${DISPLAY:-}" ]; then xvfb="xvfb-run -a"; else xvfb=""; fi
cd tests/bin/Debug/net48
MONO_IOMAP=all $xvfb mono xunit.console.exe Tests.dll -parallel none

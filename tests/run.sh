#!/usr/bin/env bash
# Builds TordaRio, the drive stand-in and the tests, then runs the tests under Xvfb and Mono with
# the preload that lets SerialPort open the stand-in's pseudo terminal.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/TordaRio.Tests.vbproj
export MONO_IOMAP=all LD_PRELOAD="$PWD/stubs/DriveStandIn/bin/Debug/net48/ptypreload.so"
xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test tests/TordaRio.Tests.vbproj --no-build "$@"

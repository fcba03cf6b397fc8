#!/usr/bin/env bash
# Starts TordaRio against the drive stand-in: socat links a pair of pseudo terminals, the
# program's end as /dev/ttyUSB_TordaRio, the stand-in's as /tmp/ttyTordaRioDrive; the stand-in
# starts from a values file (stubs/drive-values.txt unless one is given) and the program runs
# with the preload that lets SerialPort open a pseudo terminal. Pick /dev/ttyUSB_TordaRio on the
# Connection page and press Connect.
set -euo pipefail
cd "$(dirname "$0")/.."
values="$(realpath "${1:-stubs/drive-values.txt}")"
dotnet build src/TordaRio.vbproj
dotnet build stubs/DriveStandIn/DriveStandIn.vbproj
out="$PWD/stubs/DriveStandIn/bin/Debug/net48"
rm -f /dev/ttyUSB_TordaRio /tmp/ttyTordaRioDrive
socat pty,raw,echo=0,link=/dev/ttyUSB_TordaRio pty,raw,echo=0,link=/tmp/ttyTordaRioDrive &
socat_pid=$!
trap 'kill $socat_pid ${drive_pid:-} 2>/dev/null; rm -f /dev/ttyUSB_TordaRio /tmp/ttyTordaRioDrive' EXIT
while [ ! -e /tmp/ttyTordaRioDrive ] || [ ! -e /dev/ttyUSB_TordaRio ]; do sleep 0.1; done
mono "$out/DriveStandIn.exe" /tmp/ttyTordaRioDrive "$values" &
drive_pid=$!
cd src/bin/Debug/net48
LD_PRELOAD="$out/ptypreload.so" MONO_IOMAP=all mono TordaRio.exe

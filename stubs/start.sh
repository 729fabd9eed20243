#!/usr/bin/env bash
# Starts the program with its stand-ins: rigctld's dummy rig as the SDR on 127.0.0.1:4533 and
# stubs/radio.sh as the radio on COM3, in the build's output folder; both stop when it ends.
set -e
top=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$top/src/Icommenu.vbproj" -v q -nologo
cd "$top/src/bin/Debug/net48"
gcc -shared -fPIC -O2 -o ptyioctl.so "$top/stubs/ptyioctl.c" -ldl
rigctld -m 1 -t 4533 & sdr=$!
"$top/stubs/radio.sh" COM3 & radio=$!
trap 'kill $sdr $radio 2>/dev/null' EXIT
sleep 1
LD_PRELOAD="$PWD/ptyioctl.so" mono Icommenu.exe

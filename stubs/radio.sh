#!/usr/bin/env bash
# Stand-in for the IC-706 radio, not part of the program: a pseudo-terminal under the port's name
# in the current folder (Mono opens "COM3" as ./COM3), printing in hex every byte that reaches it.
# Usage: radio.sh PORT [PEER]   With PEER, the radio's end of the line is a second pty under that
# name, from which a test reads the bytes; without it they are only printed.
port=${1:?usage: radio.sh PORT [PEER]}
if [ -n "$2" ]; then
    exec socat -x pty,raw,echo=0,link="$port" pty,raw,echo=0,link="$2"
fi
exec socat -x pty,raw,echo=0,link="$port" SYSTEM:'cat >/dev/null'

#!/bin/bash
# Starts the stand-in unit on /dev/ttyUSB70, its memory in stubs/unit.par, and the program against
# it with the modem-line preload. Needs root (the link under /dev) and a display. Arguments go to
# the unit: rc1=1500 rc2=1500 temp=250 batt=74.
set -e
cd "$(dirname "$0")/.."
bash stubs/build.sh
bash stubs/unit.sh /dev/ttyUSB70 stubs/unit.par "$@" &
trap 'kill $!' EXIT
while [ ! -e /dev/ttyUSB70 ]; do sleep 0.1; done
LD_PRELOAD=$PWD/stubs/bin/modemlines.so mono src/bin/Debug/net48/LCUProgToolv2.exe

#!/bin/bash
# Starts the stand-in unit (LcuUnit/Unit.vb) on a pseudo-terminal: socat links the pty at $1, a
# name Mono's port list shows (/dev/ttyUSB*, /dev/ttyACM* or /dev/ttyS*), and the unit keeps its
# memory in the .par file $2. Further arguments set its inputs: rc1=1500 rc2=1500 temp=250 batt=74.
here=$(cd "$(dirname "$0")" && pwd)
exec socat PTY,link="$1",rawer EXEC:"mono $here/LcuUnit/bin/Debug/net48/LcuUnit.exe ${*:2}"

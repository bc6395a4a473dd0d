#!/bin/bash
# Builds the program, the stand-in unit and the tests, then runs the tests under Mono with the
# modem-line preload. Needs a display (DISPLAY) and root: the stand-in links its ports under /dev.
set -e -o pipefail
cd "$(dirname "$0")/.."
bash stubs/build.sh
dotnet build -nologo -v q tests/LCUProgToolv2.Tests.vbproj
runner=$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: *//')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
status=0
LD_PRELOAD=$PWD/stubs/bin/modemlines.so mono "$runner" tests/bin/Debug/net48/LCUProgToolv2.Tests.dll -noshadow "$@" | tee tests/bin/run.log || status=$?
awk '/Total:/ { for (i = 1; i < NF; i++) n[$i] = $(i + 1) + 0
    print n["Total:"] - n["Errors:"] - n["Failed:"] - n["Skipped:"] " passed, " n["Errors:"] + n["Failed:"] " failed" }' tests/bin/run.log
exit $status

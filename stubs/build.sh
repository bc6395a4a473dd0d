#!/bin/bash
# Builds the program, the stand-in unit (LcuUnit) and the modem-line preload (modemlines.c).
set -e
cd "$(dirname "$0")/.."
mkdir -p stubs/bin
gcc -shared -fPIC -o stubs/bin/modemlines.so stubs/modemlines.c -ldl
dotnet build -nologo -v q src/LCUProgToolv2.vbproj
dotnet build -nologo -v q stubs/LcuUnit/LcuUnit.vbproj

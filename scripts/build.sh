#!/bin/sh
# Builds the program, its tests and the stand-ins from stubs/.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/DaneaToBman.Tests.vbproj -v q -nologo
dotnet build stubs/BmanServer/BmanServer.vbproj -v q -nologo
gcc -shared -fPIC -o stubs/kernel32/libprofilo_ini.so stubs/kernel32/profilo_ini.c

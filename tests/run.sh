#!/bin/sh
# Builds DaneaToBman and runs its tests under Mono, with the stand-ins from stubs/. The program's
# built config is pointed at the Bman stand-in on 127.0.0.1:18081, with kernel32.dll mapped to
# the INI stand-in. Mono reads settings from the config of the entry assembly, so the xunit
# runner runs from the tests' folder with a copy of that config, in one AppDomain.
set -e
cd "$(dirname "$0")/.."
sh scripts/build.sh
bin=tests/bin/Debug/net48
sh scripts/servizi.sh $bin/DaneaToBman.exe.config 18081
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net472
cp "$runner"/*.dll "$runner"/xunit.console.exe $bin/
cp $bin/DaneaToBman.exe.config $bin/xunit.console.exe.config
if [ -z "$DISPLAY" ]; then
  Xvfb :98 -screen 0 1280x1024x24 & schermo=$!
  trap 'kill $schermo 2>/dev/null || :' EXIT
  export DISPLAY=:98
  sleep 1
fi
mono $bin/xunit.console.exe $bin/DaneaToBman.Tests.dll -noshadow -parallel none -appdomains denied

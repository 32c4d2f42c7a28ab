#!/bin/sh
# Starts the Firebird server when it is not running and creates the sample Danea archive when
# it is missing or older than archivio.sql; with a port, points the Bman service setting of the
# config file given at the Bman stand-in there, and maps kernel32.dll to the INI stand-in for Mono.
# Use: sh scripts/servizi.sh [DaneaToBman.exe.config port]
set -e
cd "$(dirname "$0")/.."
if ! pgrep -x firebird >/dev/null; then
  su firebird -s /bin/sh -c "/usr/sbin/fbguard -daemon -forever"
  sleep 2
fi
[ /var/lib/firebird/3.0/data/danea_esempio.eft -nt stubs/danea/archivio.sql ] || sh stubs/danea/crea_archivio.sh >/dev/null
if [ -n "$2" ]; then
  sed -i "/DaneaToBman_it_bman_cloud1_bManApi/{n;s|<value>.*</value>|<value>http://127.0.0.1:$2/bmanapi.asmx</value>|}" "$1"
  grep -q "<dllmap" "$1" ||
    sed -i "s|</configuration>|  <dllmap dll=\"kernel32.dll\" target=\"$PWD/stubs/kernel32/libprofilo_ini.so\" />\n</configuration>|" "$1"
fi

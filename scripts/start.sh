#!/bin/bash
# Starts DaneaToBman here with the stand-ins from stubs/: the Bman service on 127.0.0.1:18080
# (accounts in stubs/BmanServer/conti.json, records in run/bman_registro.jsonl), the sample Danea
# archive on the local Firebird server, the INI functions, and the mail server for the error log on
# 127.0.0.1:25 (stunnel for STARTTLS before aiosmtpd, each mail a file in run/posta/new). Xvfb and
# a window manager are started when no display is set. The settings file lands in run/.
set -e
cd "$(dirname "$0")/.."
sh scripts/build.sh
mkdir -p run
sh scripts/servizi.sh src/bin/Debug/net48/DaneaToBman.exe.config 18080
mono stubs/BmanServer/bin/Debug/net48/BmanServer.exe 18080 stubs/BmanServer/conti.json run/bman_registro.jsonl &
server=$!
/usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox run/posta &
posta=$!
stunnel stubs/posta/stunnel.conf 2>/dev/null &
posta="$posta $!"
trap 'kill $server $posta ${schermo:-} 2>/dev/null' EXIT
if [ -z "$DISPLAY" ]; then
  Xvfb :99 -screen 0 1280x1024x24 & schermo=$!
  export DISPLAY=:99
  sleep 1
  openbox & schermo="$schermo $!"
fi
cd run && mono ../src/bin/Debug/net48/DaneaToBman.exe

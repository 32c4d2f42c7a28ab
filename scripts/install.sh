#!/bin/sh
# Installs what DaneaToBman needs on a new Debian machine (the .NET SDK is there already): Mono,
# Xvfb and a window manager, Firebird 3 with its tools, gcc; then gives Firebird's SYSDBA the
# password that the program's connection string names.
set -e
export DEBIAN_FRONTEND=noninteractive
apt-get update -q
apt-get install -y -q mono-complete xvfb openbox firebird3.0-server firebird3.0-utils gcc
if ! pgrep -x firebird >/dev/null; then
  printf "create or alter user SYSDBA password 'masterkey';\ncommit;\n" |
    su firebird -s /bin/sh -c "isql-fb -q -user SYSDBA /var/lib/firebird/3.0/system/security3.fdb"
fi

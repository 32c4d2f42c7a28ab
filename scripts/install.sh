#!/bin/sh
# Installs what DaneaToBman needs on a new Debian machine (the .NET SDK is there already): Mono,
# Xvfb and a window manager, Firebird 3 with its tools, gcc, the SMTP server aiosmtpd; then gives
# Firebird's SYSDBA the password that the program's connection string names, and points the mail
# server's name that the error log is sent to at this machine.
set -e
export DEBIAN_FRONTEND=noninteractive
apt-get update -q
apt-get install -y -q mono-complete xvfb openbox firebird3.0-server firebird3.0-utils gcc python3-aiosmtpd
if ! pgrep -x firebird >/dev/null; then
  printf "create or alter user SYSDBA password 'masterkey';\ncommit;\n" |
    su firebird -s /bin/sh -c "isql-fb -q -user SYSDBA /var/lib/firebird/3.0/system/security3.fdb"
fi
grep -q "smtp.mail.example" /etc/hosts || echo "127.0.0.1 smtp.mail.example" >> /etc/hosts

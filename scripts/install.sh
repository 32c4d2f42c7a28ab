#!/bin/sh
# Installs what DaneaToBman needs on a new Debian machine (the .NET SDK is there already): Mono,
# Xvfb and a window manager, Firebird 3 with its tools, gcc, the SMTP server aiosmtpd and stunnel;
# then gives Firebird's SYSDBA the password that the program's connection string names, points the
# mail server's name that the error log is sent to at this machine, and makes that server a
# certificate for STARTTLS, trusted by the system and Mono.
set -e
export DEBIAN_FRONTEND=noninteractive
apt-get update -q
apt-get install -y -q mono-complete xvfb openbox firebird3.0-server firebird3.0-utils gcc python3-aiosmtpd stunnel4 openssl
if ! pgrep -x firebird >/dev/null; then
  printf "create or alter user SYSDBA password 'masterkey';\ncommit;\n" |
    su firebird -s /bin/sh -c "isql-fb -q -user SYSDBA /var/lib/firebird/3.0/system/security3.fdb"
fi
grep -q "smtp.mail.example" /etc/hosts || echo "127.0.0.1 smtp.mail.example" >> /etc/hosts
if [ ! -f /usr/local/share/ca-certificates/smtp.mail.example.crt ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=smtp.mail.example -addext subjectAltName=DNS:smtp.mail.example \
    -keyout /etc/ssl/private/smtp.mail.example.key -out /usr/local/share/ca-certificates/smtp.mail.example.crt
  update-ca-certificates
fi

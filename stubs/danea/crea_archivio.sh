#!/bin/sh
# Creates a sample Danea archive (.eft, a Firebird database) from archivio.sql through the
# Firebird server on localhost, as the user the program's connection string names.
# Use: sh stubs/danea/crea_archivio.sh [file]   (default /var/lib/firebird/3.0/data/danea_esempio.eft)
set -e
archivio=${1:-/var/lib/firebird/3.0/data/danea_esempio.eft}
rm -f "$archivio"
{ echo "CREATE DATABASE 'localhost:$archivio' USER 'SYSDBA' PASSWORD 'masterkey' DEFAULT CHARACTER SET UTF8;"
  cat "$(dirname "$0")/archivio.sql"; } | isql-fb -q -b
echo "$archivio"

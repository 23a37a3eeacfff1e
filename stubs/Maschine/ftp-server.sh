#!/bin/sh
# Stand-in for the beverage machine's FTP side (the real device is not here): Debian's
# python3-pyftpdlib serving one folder to user "brau" with an empty password, as BrineTix
# (001 Ftp.vb) and MelreTro (002 Ftp.vb) log in: ftp://brau:@<address>:<port>/, passive, binary.
#
#   stubs/Maschine/ftp-server.sh [root-dir] [port] [address] [konf-version]
#     root-dir      default /tmp/maschine-ftp       port     default 21
#     address       default 127.0.0.1               konf-version  e.g. C5.84 (see below)
#
# The folder holds what the programs upload (INFO.BIN, BRAUG3.DB, PRODG3.DB, TEXTG3.DB, APPL.BIN)
# and download (BRAUG3.DB, PRODG3.DB, TEXTG3.DB; the touchscreen also DBG3.CRC and UM.CSV).
# Missing databases are built from 001_BrineTix/data/*.sql with sqlite3; a konf-version stamps
# their T_Database/T_Info Version (MelreTro installs only C5.84) and, as on a machine with a
# touchscreen, parameter 65 (Tastaturtyp) to 4 = Touch (MelreTro checks it after each sync and
# shows a keyboard error otherwise). UM.CSV is copied from the
# sample next to this script if missing. DBG3.CRC (4 bytes, big-endian CRC-32 over BRAUG3.DB,
# PRODG3.DB and TEXTG3.DB joined in that order, as 002 Ftp.vb IsDatabaseCrc32Equal checks it) is
# written at start and again whenever one of the three databases is uploaded.
# Uploads and downloads are logged to stderr by pyftpdlib.
set -e
HIER=$(cd "$(dirname "$0")" && pwd)
WURZEL=${1:-/tmp/maschine-ftp}
PORT=${2:-21}
ADRESSE=${3:-127.0.0.1}
VERSION=${4:-}
DATEN="$HIER/../../001_BrineTix/data"

mkdir -p "$WURZEL"
for PAAR in BRAUG3.DB:BrauG3 PRODG3.DB:ProdG3 TEXTG3.DB:TextG3; do
  DATEI=${PAAR%%:*}; SQL=${PAAR##*:}
  if [ ! -f "$WURZEL/$DATEI" ]; then
    sqlite3 "$WURZEL/$DATEI" < "$DATEN/$SQL.sql"
  fi
done
if [ -n "$VERSION" ]; then
  sqlite3 "$WURZEL/BRAUG3.DB" "UPDATE T_Database SET Version = '$VERSION';"
  sqlite3 "$WURZEL/PRODG3.DB" "UPDATE T_Info SET Version = '$VERSION';"
  sqlite3 "$WURZEL/TEXTG3.DB" "UPDATE T_Info SET Version = '$VERSION';"
  sqlite3 "$WURZEL/BRAUG3.DB" "UPDATE T_Par SET ParVal = 4 WHERE ParNb = 65;"
fi
[ -f "$WURZEL/UM.CSV" ] || cp "$HIER/UM.CSV" "$WURZEL/UM.CSV"

# Debian's python (a python3 earlier in PATH may not see python3-pyftpdlib).
exec /usr/bin/python3 - "$WURZEL" "$PORT" "$ADRESSE" <<'PYTHON'
import logging, os, sys, zlib
from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer

wurzel, port, adresse = sys.argv[1], int(sys.argv[2]), sys.argv[3]
DATENBANKEN = ("BRAUG3.DB", "PRODG3.DB", "TEXTG3.DB")

def crc_schreiben():
    crc = 0
    for name in DATENBANKEN:
        with open(os.path.join(wurzel, name), "rb") as f:
            crc = zlib.crc32(f.read(), crc)
    with open(os.path.join(wurzel, "DBG3.CRC"), "wb") as f:
        f.write(crc.to_bytes(4, "big"))
    logging.info("DBG3.CRC = %08X", crc)

class Handler(FTPHandler):
    def on_file_received(self, file):
        if os.path.basename(file) in DATENBANKEN:
            crc_schreiben()

logging.basicConfig(level=logging.INFO, format="%(message)s", stream=sys.stderr)
crc_schreiben()
authorizer = DummyAuthorizer()
authorizer.add_user("brau", "", wurzel, perm="elradfmwMT")
Handler.authorizer = authorizer
server = FTPServer((adresse, port), Handler)
server.serve_forever()
PYTHON

#!/bin/bash
# Lays down BrineTix's data folder (gDataPath) from the SQL scripts beside this file.
#
#   install-data.sh [--force] [TARGET]
#
# TARGET defaults to /Valrivan/Konfigurator: under Mono the common documents folder is empty, so
# with MONO_IOMAP=all the program's "\Valrivan\Konfigurator\" is that folder. An existing TARGET is
# left as it is (exit 0) unless --force is given; --force replaces it (only if it is empty or holds a
# Datenbanken folder). Needs sqlite3 (Debian package sqlite3). Folder and file names keep the case
# the code writes.
set -euo pipefail

usage() { echo "usage: $0 [--force] [TARGET]   (default TARGET: /Valrivan/Konfigurator)" >&2; exit 2; }

force=0
target=""
for arg in "$@"; do
    case "$arg" in
        --force) force=1 ;;
        -h|--help) usage ;;
        -*) usage ;;
        *) [ -z "$target" ] || usage; target=$arg ;;
    esac
done
target=${target:-/Valrivan/Konfigurator}
target=${target%/}
[ -n "$target" ] || { echo "$0: refusing to use / as the data folder" >&2; exit 2; }

here=$(cd "$(dirname "$0")" && pwd)
command -v sqlite3 >/dev/null || { echo "$0: sqlite3 is missing (apt-get install sqlite3)" >&2; exit 1; }

if [ -e "$target" ]; then
    if [ "$force" -eq 0 ]; then
        echo "$0: $target exists, left as it is (use --force to replace it)" >&2
        exit 0
    fi
    if [ -n "$(ls -A "$target")" ] && [ ! -d "$target/Datenbanken" ]; then
        echo "$0: $target is not empty and holds no Datenbanken folder; not replacing it" >&2
        exit 1
    fi
fi

mkdir -p "$(dirname "$target")"
tmp="$target.new.$$"
mkdir "$tmp"
trap 'rm -rf "$tmp"' EXIT

# Every data folder the code names (Defines.vb cPATH_* under gDataPath)
for d in Datenbanken \
         Archive/Konfiguration Archive/Backups Archive/Produkte Archive/Texte \
         FTP/Konf_Send FTP/Konf_Receive FTP/Konf_Backup \
         Dokumentation/Bilder Dokumentation/Funktionen \
         Touchscreen/Bilder/Logo Touchscreen/Bilder/Hintergrund \
         Touchscreen/Bilder/Diashow/Standard Touchscreen/Bilder/Produkte/Standard \
         Touchscreen/Bilder/Direktwahlen/Standard Touchscreen/Bilder/Layout/Standard \
         Touchscreen/Bilder/Menu/Standard Touchscreen/Video; do
    mkdir -p "$tmp/$d"
done

build() {  # build <sql script> <db file>
    sqlite3 -bail "$2" < "$here/$1"
}
build BrauG3.sql       "$tmp/Datenbanken/BrauG3.db"
build ProdG3.sql       "$tmp/Datenbanken/ProdG3.db"
build TextG3.sql       "$tmp/Datenbanken/TextG3.db"
build Konfigurator.sql "$tmp/Datenbanken/Konfigurator.db"
build ProdG3.sql       "$tmp/Archive/Produkte/Produkte_Archiv.db"
build TextG3.sql       "$tmp/Archive/Texte/Texte_Archiv.db"

# Two archived configurations (<Name>_<Standort>_<file>.db, as fGenKonfFileName names them):
# the loaded one (Typ 0 = Basis) and a customer one (Typ 1 = Kunde).
archive() {  # archive <Name> <Standort> <Beschreibung> <Typ>
    local base="$tmp/Archive/Konfiguration/$1_$2_"
    build BrauG3.sql "${base}BrauG3.db"
    build ProdG3.sql "${base}ProdG3.db"
    build TextG3.sql "${base}TextG3.db"
    sqlite3 -bail "${base}BrauG3.db" "UPDATE T_Database SET Name = '$1', Standort = CAST('$2' AS BLOB), Beschreibung = '$3', Typ = $4 WHERE \"Key\" = 1;"
}
archive Demo Werk Grundkonfiguration 0
archive Kunde Bern Kundenkonfiguration 1

# Blank placeholder pictures: the layout picture named by T_Database.InfoFile, the product and
# preset pictures named by T_Touch_Layout.Bildname / T_Touch_Presets.Bild, the page pictures named
# by T_Touch_Seiten.Bild. PNG 400x300 white, PNG 64x64 grey, JPEG 8x8 grey.
png_layout="X'89504E470D0A1A0A0000000D49484452000001900000012C080200000062D57295000002EF4944415478DAEDD4411100000CC230FC9B061DDB2512FA680A704424000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0B302C0900C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0B302C00C302302CC0B0000C0B302C00C302302CC0B0000C0BC0B000C302302C00C3020C0BC0B0000C0BF86C35D413D8536BE4C80000000049454E44AE426082'"
png_menu="X'89504E470D0A1A0A0000000D4948445200000040000000400802000000250BE6890000004C4944415478DAEDCF310D00000C03A0FA57565995B07B0938207D2E0202020202020202020202020202020202020202020202020202020202020202020202020202020202020202020202970135AB822C4587192C0000000049454E44AE426082'"
jpg_tiny="X'FFD8FFE000104A46494600010100000100010000FFDB00430001010101010101010101010101010101010101010101010101010101010101010101010101010101010101010101010101010101010101010101010101010101FFC0000B080008000801011100FFC40014000100000000000000000000000000000000FFC40014100100000000000000000000000000000000FFDA0008010100003F003FFFD9'"
pic() {  # pic <hex literal> <file>
    sqlite3 -bail :memory: "SELECT writefile('$2', $1);" >/dev/null
}
pic "$png_layout" "$tmp/Dokumentation/Bilder/Layout_Automat.png"
for f in Seite1 Seite2; do pic "$png_menu" "$tmp/Touchscreen/Bilder/Menu/Standard/$f.png"; done
for f in Kaffee Milchkaffee Schokolade Espresso; do pic "$jpg_tiny" "$tmp/Touchscreen/Bilder/Produkte/Standard/$f.jpg"; done
for f in Stark Mild; do pic "$jpg_tiny" "$tmp/Touchscreen/Bilder/Direktwahlen/Standard/$f.jpg"; done

if [ -e "$target" ]; then
    rm -rf "$target"
fi
mv "$tmp" "$target"
trap - EXIT
echo "data folder ready: $target"

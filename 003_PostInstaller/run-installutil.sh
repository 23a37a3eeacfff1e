#!/usr/bin/env bash
# Runs the PostInstaller here the way the installer host does, and shows what each job did.
#
#   003_PostInstaller/run-installutil.sh [--no-build] [--keep] [--then COMMAND]
#
#   --no-build      use the PostInstaller.dll already in src/bin/Release/net48 (default: dotnet build -c Release)
#   --keep          keep the scratch folder (install folder, HOME, registry, copy of the data folder afterwards)
#   --then COMMAND  afterwards run COMMAND (bash -c) in the same isolation, on the updated data folder,
#                   e.g. to start BrineTix and see it take over Konfigurator_alt.db
#
# It lays out the data folder it updates (/Valrivan/Konfigurator: an earlier install, laid down by
# 001_BrineTix/data/install-data.sh plus older pictures and user settings), an old per-user data folder
# under HOME, an install folder (PostInstaller.dll, the Devart stand-ins, the Update tree: databases
# from 001_BrineTix/data/*.sql, a Basis and a Kunde update configuration, manuals, pictures), and the
# Windows Installer component records in Mono's registry, then calls
#   cd <install folder> && mono /usr/lib/mono/4.5/installutil.exe PostInstaller.dll
# installutil calls Install and then Commit, prints no exception and exits 0 even when a job fails,
# so the script then checks every job's effect in the data folder and exits 1 if one is missing.
#
# Safety: installutil only ever runs with MONO_IOMAP=all (without it Install copies and deletes the
# parent of HOME), a scratch HOME, a scratch MONO_REGISTRY_PATH, and a private /Valrivan
# (private-valrivan.sh: own mount namespace, fresh tmpfs on /Valrivan), so the machine's own
# /Valrivan/Konfigurator, HOME and Mono registry are never touched. Needs root (or user namespaces).
set -euo pipefail
here=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
repo=$(dirname "$here")

if [ "${1:-}" != "--inside" ]; then
  build=1 keep=0 then=""
  while [ $# -gt 0 ]; do
    case $1 in
      --no-build) build=0 ;;
      --keep) keep=1 ;;
      --then) [ $# -ge 2 ] || { echo "--then needs a command" >&2; exit 2; }; then=$2; shift ;;
      *) echo "usage: $0 [--no-build] [--keep] [--then COMMAND]" >&2; exit 2 ;;
    esac
    shift
  done
  if [ $build = 1 ]; then
    dotnet build -nologo -v q -c Release "$here/src/PostInstaller.vbproj"
  fi
  bin=$here/src/bin/Release/net48
  for f in PostInstaller.dll Devart.Data.dll Devart.Data.SQLite.dll; do
    [ -f "$bin/$f" ] || { echo "missing $bin/$f (build first: dotnet build -c Release $here/src/PostInstaller.vbproj)" >&2; exit 1; }
  done
  work=$(mktemp -d /tmp/postinstaller-run.XXXXXX)
  rc=0
  "$here/private-valrivan.sh" bash "${BASH_SOURCE[0]}" --inside "$bin" "$work" "$then" || rc=$?
  if [ $keep = 1 ]; then echo "scratch folder kept: $work"; else rm -rf "$work"; fi
  exit $rc
fi

# ---------------------------------------------------------------------------------------------
# Inside the private mount namespace.
bin=$2 work=$3 then=$4
if ! awk '$5 == "/Valrivan" { found = 1 } END { exit !found }' /proc/self/mountinfo; then
  echo "refusing to run: /Valrivan is not a private mount here" >&2
  exit 1
fi
DATA=/Valrivan/Konfigurator            # what \Valrivan\Konfigurator\ maps to under MONO_IOMAP=all
INST=$work/inst                        # install folder (gWorkPath)
SHOME=$work/home                       # scratch HOME (Environment.SpecialFolder.Personal)
REG=$work/registry                     # scratch MONO_REGISTRY_PATH
USERDATA=$SHOME/Valrivan/Konfigurator  # the old per-user data folder Install moves
mkdir -p "$INST" "$SHOME" "$REG"

# Databases come from BrineTix's data scripts; PRAGMA user_version stamps which copy a database
# file is (1 = earlier install, 2 = update).
DATASCRIPTS=$repo/001_BrineTix/data
stamp() { # stamp FILE 1|2  (a header stamp, not data; pragmas take no parameters)
  case $2 in
    1) sqlite3 "$1" 'PRAGMA user_version = 1;' ;;
    2) sqlite3 "$1" 'PRAGMA user_version = 2;' ;;
  esac
}
mkdb() { # mkdb FILE SCRIPT STAMP
  mkdir -p "$(dirname "$1")"; rm -f "$1"
  sqlite3 -bail "$1" < "$DATASCRIPTS/$2.sql"
  stamp "$1" "$3"
}
settyp() { # settyp BRAUG3FILE NAME STANDORT TYP: the configuration's T_Database row (Typ 0 = Basis, 1 = Kunde)
  sqlite3 -bail "$1" <<SQL
.parameter set :key 1
.parameter set :name "'$2'"
.parameter set :standort "'$3'"
.parameter set :typ $4
UPDATE T_Database SET Name = :name, Standort = CAST(:standort AS BLOB), Typ = :typ WHERE "Key" = :key;
SQL
}
mkconf() { # mkconf FOLDER NAME STANDORT TYP STAMP: <Name>_<Standort>_{BrauG3,ProdG3,TextG3}.db
  local base=$1/$2_$3_
  mkdb "${base}BrauG3.db" BrauG3 "$5"; settyp "${base}BrauG3.db" "$2" "$3" "$4"
  mkdb "${base}ProdG3.db" ProdG3 "$5"
  mkdb "${base}TextG3.db" TextG3 "$5"
}
put() { mkdir -p "$(dirname "$2")"; cp "$1" "$2"; }           # put SOURCE FILE
txt() { mkdir -p "$(dirname "$1")"; printf '%s\n' "$2" > "$1"; } # txt FILE CONTENT

# --- data folder: an earlier install's state -----------------------------------------------
"$DATASCRIPTS/install-data.sh" --force "$DATA" >/dev/null
B=$DATA/Touchscreen/Bilder
PICS=$work/pics; mkdir -p "$PICS"   # valid pictures to copy around: a grey and a white PNG, a JPEG
cp "$B/Menu/Standard/Seite1.png" "$PICS/grey.png"
cp "$DATA/Dokumentation/Bilder/Layout_Automat.png" "$PICS/white.png"
cp "$B/Produkte/Standard/Kaffee.jpg" "$PICS/pic.jpg"
for f in "$DATA"/Datenbanken/*.db "$DATA"/Archive/*/*.db; do stamp "$f" 1; done
# the user's settings in the earlier Konfigurator.db (BrineTix takes them over from Konfigurator_alt.db)
sqlite3 -bail "$DATA/Datenbanken/Konfigurator.db" <<'SQL'
.parameter set :key 0
.parameter set :language 1
.parameter set :login 1
UPDATE T_Konfigurator_Property SET Language = :language, Login = :login WHERE "Key" = :key;
SQL
mkdb "$DATA/Archive/Produkte/Produkte_Alt.db" ProdG3 1
mkconf "$DATA/Archive/Konfiguration" Alt Werk 0 1        # a Basis configuration the update no longer has
txt "$DATA/Dokumentation/Funktionen/Anleitung_alt.pdf" "manual (earlier)"
put "$PICS/grey.png" "$B/Seiten/Seite1.png"
put "$PICS/grey.png" "$B/Menu/Standard/Seite9.png"
put "$PICS/pic.jpg"  "$B/Direktwahlen/Alt.jpg"
put "$PICS/pic.jpg"  "$B/Direktwahlen/Standard/Alt.jpg"
put "$PICS/grey.png" "$B/Layout/Alt.png"
put "$PICS/grey.png" "$B/Layout/Standard/Layout_alt.png"
put "$PICS/grey.png" "$B/Layout/Variant1/Layout_alt.png"
put "$PICS/pic.jpg"  "$B/Produkte/Alt.jpg"
put "$PICS/pic.jpg"  "$B/Produkte/Standard/Cappuccino.jpg"
put "$PICS/grey.png" "$B/Logo/Logo.png"                 # the customer's logo and background
put "$PICS/grey.png" "$B/Hintergrund/Hintergrund.png"

# --- the old per-user data folder (Install merges it into the data folder and removes it) -----
txt "$USERDATA/FTP/Konf_Backup/Sicherung.txt" "backup note (per-user folder)"
put "$PICS/white.png" "$USERDATA/Touchscreen/Bilder/Logo/Logo.png"

# --- install folder ----------------------------------------------------------------------------
cp "$bin"/*.dll "$INST/"
U=$INST/Update
for n in Konfigurator BrauG3 ProdG3 TextG3; do mkdb "$U/Datenbanken/$n.db" "$n" 2; done
mkdb "$U/Produkte/Produkte_Archiv.db" ProdG3 2
mkdb "$U/Texte/Texte_Archiv.db" TextG3 2
mkconf "$U/Konfigurationen" Demo Werk 0 2                # Basis: replaces the archived one
mkconf "$U/Konfigurationen" Kunde Bern 1 2               # Kunde: the archived one stays
txt "$U/Dokumentation/Funktionen/Anleitung.pdf" "manual (update)"
put "$PICS/grey.png" "$U/Dokumentation/Bilder/Layout_Automat.png"
put "$PICS/grey.png" "$U/Dokumentation/Bilder/Layout_Neu.png"   # not in the component records
T=$U/Touchscreen/Bilder
for f in Seite1 Seite2; do put "$PICS/white.png" "$T/Menu/$f.png"; done
for f in Stark Mild; do put "$PICS/pic.jpg" "$T/Direktwahlen/$f.jpg"; done
put "$PICS/white.png" "$T/Layout/Standard/Layout1.png"
put "$PICS/white.png" "$T/Layout/Variant1/Layout1.png"
for f in Kaffee Milchkaffee Schokolade Espresso; do put "$PICS/pic.jpg" "$T/Produkte/$f.jpg"; done
put "$PICS/white.png" "$T/Logo/Logo.png"
put "$PICS/white.png" "$T/Logo/Logo_Neu.png"
put "$PICS/white.png" "$T/Hintergrund/Hintergrund.png"
put "$PICS/white.png" "$T/Hintergrund/Hintergrund_Neu.png"

# --- Windows Installer component records (HKLM ...\Installer\UserData\<sid>\Components\<comp>) --
# Mono keeps HKLM in $MONO_REGISTRY_PATH/LocalMachine, one lower-case folder per key, values in values.xml.
component() { # component SID COMPONENT PRODUCT DATA
  local d=$REG/LocalMachine/software/microsoft/windows/currentversion/installer/userdata/$1/components/$2
  mkdir -p "$d"
  printf '<values>\n<value name="%s" type="string">%s</value>\n</values>\n' "$3" "$4" > "$d/values.xml"
}
P='C:\Program Files (x86)\Valrivan\Konfigurator\'
PRODUCT=5A3F0C2B9E8D47A1B6C4D2E0F1A2B3C4
component s-1-5-18 0d1c2b3a4f5e6d7c8b9a0f1e2d3c4b5a $PRODUCT "${P}Update\Konfigurationen\Demo_Werk_BrauG3.db"
component s-1-5-18 1d1c2b3a4f5e6d7c8b9a0f1e2d3c4b5a $PRODUCT "${P}Update\Konfigurationen\Demo_Werk_ProdG3.db"
component s-1-5-18 2d1c2b3a4f5e6d7c8b9a0f1e2d3c4b5a $PRODUCT "${P}Update\Konfigurationen\Kunde_Bern_BrauG3.db"
component s-1-5-18 3d1c2b3a4f5e6d7c8b9a0f1e2d3c4b5a $PRODUCT "${P}Update\Konfigurationen\Neu_Werk_BrauG3.db"
component s-1-5-18 4d1c2b3a4f5e6d7c8b9a0f1e2d3c4b5a $PRODUCT "${P}Update\Dokumentation\Bilder\Layout_Automat.png"
component s-1-5-18 5d1c2b3a4f5e6d7c8b9a0f1e2d3c4b5a $PRODUCT "${P}PostInstaller.dll"

# --- the installer host ----------------------------------------------------------------------
echo "== install folder $INST, data folder $DATA (private), HOME=$SHOME, MONO_REGISTRY_PATH=$REG"
echo "== cd $INST && MONO_IOMAP=all mono /usr/lib/mono/4.5/installutil.exe PostInstaller.dll"
export HOME=$SHOME MONO_REGISTRY_PATH=$REG MONO_IOMAP=all
irc=0
(cd "$INST" && mono /usr/lib/mono/4.5/installutil.exe PostInstaller.dll) || irc=$?
echo "== installutil exit code $irc (it is 0 even when Install or Commit threw)"
mkdir -p "$work/data-after" && cp -a "$DATA/." "$work/data-after/"

# --- what each job did -----------------------------------------------------------------------
fails=0
ok()   { echo "  ok    $*"; }
bad()  { echo "  FAIL  $*"; fails=$((fails + 1)); }
mark() { sqlite3 "$1" 'PRAGMA user_version;' 2>/dev/null || echo "-"; }
typ()  { sqlite3 "$1" 'SELECT Typ FROM T_Database;' 2>/dev/null || echo "-"; }
same() { if cmp -s "$1" "$2"; then ok "$3"; else bad "$3"; fi; }
gone() { if [ ! -e "$1" ]; then ok "$2"; else bad "$2"; fi; }
has()  { if [ -e "$1" ]; then ok "$2"; else bad "$2"; fi; }
only() { # only FOLDER "NAMES" TEXT: the folder's files are exactly NAMES
  local got; got=$(cd "$1" 2>/dev/null && find . -maxdepth 1 -type f -printf '%f\n' | sort | xargs)
  if [ "$got" = "$2" ]; then ok "$3: $got"; else bad "$3: expected '$2', found '$got'"; fi
}
D=$DATA/Datenbanken
K=$DATA/Archive/Konfiguration
echo "== Install: per-user folder moved into the data folder"
gone "$USERDATA" "per-user folder $USERDATA removed"
has "$DATA/FTP/Konf_Backup/Sicherung.txt" "its FTP/Konf_Backup/Sicherung.txt now in the data folder"
echo "== Install: Konfigurator.db kept as Konfigurator_alt.db"
[ "$(mark "$D/Konfigurator_alt.db")" = 1 ] && ok "Datenbanken/Konfigurator_alt.db is the earlier Konfigurator.db (stamp 1)" \
  || bad "Datenbanken/Konfigurator_alt.db is the earlier Konfigurator.db (stamp $(mark "$D/Konfigurator_alt.db"))"
echo "        its user settings Language|Login (BrineTix takes them over at its next start): $(sqlite3 "$D/Konfigurator_alt.db" 'SELECT Language, Login FROM T_Konfigurator_Property;' 2>&1)"
echo "== Install (UpdateRest): databases and archives replaced"
for n in Konfigurator BrauG3 ProdG3 TextG3; do
  same "$U/Datenbanken/$n.db" "$D/$n.db" "Datenbanken/$n.db = Update/Datenbanken/$n.db (stamp $(mark "$D/$n.db"))"
done
only "$DATA/Archive/Produkte" "Produkte_Archiv.db" "Archive/Produkte holds only the update's archives"
same "$U/Produkte/Produkte_Archiv.db" "$DATA/Archive/Produkte/Produkte_Archiv.db" "Archive/Produkte/Produkte_Archiv.db = Update/Produkte/Produkte_Archiv.db"
only "$DATA/Archive/Texte" "Texte_Archiv.db" "Archive/Texte holds only the update's archives"
same "$U/Texte/Texte_Archiv.db" "$DATA/Archive/Texte/Texte_Archiv.db" "Archive/Texte/Texte_Archiv.db = Update/Texte/Texte_Archiv.db"
echo "== Install (UpdateRest): manuals and touchscreen pictures"
only "$DATA/Dokumentation/Funktionen" "Anleitung.pdf" "Dokumentation/Funktionen replaced"
gone "$B/Seiten" "Touchscreen/Bilder/Seiten removed"
only "$B/Menu/Standard" "Seite1.png Seite2.png" "Menu/Standard replaced"
same "$T/Menu/Seite1.png" "$B/Menu/Standard/Seite1.png" "Menu/Standard/Seite1.png = the update's Menu/Seite1.png"
only "$B/Direktwahlen" "" "no jpg left at the Direktwahlen root"
only "$B/Direktwahlen/Standard" "Mild.jpg Stark.jpg" "Direktwahlen/Standard replaced"
only "$B/Layout" "" "no png left at the Layout root"
only "$B/Layout/Standard" "Layout1.png" "Layout/Standard replaced"
only "$B/Layout/Variant1" "Layout1.png" "Layout/Variant1 replaced"
only "$B/Produkte" "" "no jpg left at the Produkte root"
only "$B/Produkte/Standard" "Espresso.jpg Kaffee.jpg Milchkaffee.jpg Schokolade.jpg" "Produkte/Standard replaced"
same "$PICS/grey.png" "$B/Logo/Logo.png" "Logo/Logo.png kept (the customer's)"
same "$T/Logo/Logo_Neu.png" "$B/Logo/Logo_Neu.png" "Logo/Logo_Neu.png copied (was missing)"
same "$PICS/grey.png" "$B/Hintergrund/Hintergrund.png" "Hintergrund/Hintergrund.png kept (the customer's)"
same "$T/Hintergrund/Hintergrund_Neu.png" "$B/Hintergrund/Hintergrund_Neu.png" "Hintergrund/Hintergrund_Neu.png copied (was missing)"
echo "== Commit (UpdateConfigsAndPictures): archived configurations"
for s in BrauG3 ProdG3 TextG3; do
  same "$U/Konfigurationen/Demo_Werk_$s.db" "$K/Demo_Werk_$s.db" "Demo_Werk_$s.db (Basis, in the records) replaced from Update/Konfigurationen (stamp $(mark "$K/Demo_Werk_$s.db"))"
done
for s in BrauG3 ProdG3 TextG3; do
  [ "$(mark "$K/Kunde_Bern_$s.db")" = 1 ] && ok "Kunde_Bern_$s.db (Kunde) stays the earlier one (stamp 1)" \
    || bad "Kunde_Bern_$s.db (Kunde) stays the earlier one (stamp $(mark "$K/Kunde_Bern_$s.db"))"
done
for s in BrauG3 ProdG3 TextG3; do gone "$K/Alt_Werk_$s.db" "Alt_Werk_$s.db (Basis, not in the update) removed"; done
gone "$K/Neu_Werk_BrauG3.db" "Neu_Werk_BrauG3.db (in the records, not in the update folder) not made up"
echo "        Archive/Konfiguration now: $(cd "$K" && ls | xargs)"
echo "        Typ of Demo_Werk_BrauG3.db: $(typ "$K/Demo_Werk_BrauG3.db"), of Kunde_Bern_BrauG3.db: $(typ "$K/Kunde_Bern_BrauG3.db")"
echo "== Commit (UpdateConfigsAndPictures): manual pictures"
only "$DATA/Dokumentation/Bilder" "Layout_Automat.png" "Dokumentation/Bilder holds the pictures the records list"
same "$U/Dokumentation/Bilder/Layout_Automat.png" "$DATA/Dokumentation/Bilder/Layout_Automat.png" "Dokumentation/Bilder/Layout_Automat.png copied from the update"

if [ $fails -eq 0 ]; then echo "== all checks passed"; else echo "== $fails check(s) FAILED"; fi
if [ -n "$then" ]; then
  echo "== --then: $then"
  trc=0; bash -c "$then" || trc=$?
  echo "== --then exit code $trc"
fi
[ $fails -eq 0 ]

#!/usr/bin/env bash
# Starts BrineTix here as a user would: lays the data folder down when it is missing
# (/Valrivan/Konfigurator, see data/install-data.sh), builds, sets up the printer stand-in when run as
# root, points the machine address at this computer, and runs the program under Mono
# (MONO_IOMAP=all for its backslash paths; under Xvfb when there is no display).
set -euo pipefail
cd "$(dirname "$0")"
bash data/install-data.sh
dotnet build src/BrineTix.vbproj -nologo -v q
[ "$(id -u)" = 0 ] && bash ../stubs/Drucker/drucker.sh
# The machine is its stand-in on this computer (stubs/Maschine): point the program's settings there.
config=src/bin/Debug/net48/BrineTix.exe.config
for s in "Maschine_Adresse=${MASCHINE_ADRESSE:-127.0.0.1}" "Telnet_Port=${TELNET_PORT:-23}" "Ftp_Port=${FTP_PORT:-21}"; do
  sed -i "/name=\"${s%%=*}\"/,/<\/setting>/ s#<value>.*</value>#<value>${s#*=}</value>#" "$config"
done
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then exec mono src/bin/Debug/net48/BrineTix.exe "$@"; fi
exec xvfb-run -a mono src/bin/Debug/net48/BrineTix.exe "$@"

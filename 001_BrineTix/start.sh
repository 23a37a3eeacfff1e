#!/usr/bin/env bash
# Starts BrineTix here as a user would: lays the data folder down when it is missing
# (/Valrivan/Konfigurator, see data/install-data.sh), builds, sets up the printer stand-in when run as
# root, and runs the program under Mono (MONO_IOMAP=all for its backslash paths; Xvfb when no display).
set -euo pipefail
cd "$(dirname "$0")"
bash data/install-data.sh
dotnet build src/BrineTix.vbproj -nologo -v q
[ "$(id -u)" = 0 ] && bash ../stubs/Drucker/drucker.sh
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then exec mono src/bin/Debug/net48/BrineTix.exe "$@"; fi
exec xvfb-run -a mono src/bin/Debug/net48/BrineTix.exe "$@"

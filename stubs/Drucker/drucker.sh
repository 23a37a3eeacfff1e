#!/usr/bin/env bash
# Stand-in for the printer (a device that is not here): starts the CUPS scheduler from Debian's packages
# and sets up a default printer "Drucker" whose output goes to /dev/null. Mono's print preview and
# PrintDialog need an installed printer; without one Mono shows a blocking "No printers are installed".
# Needs root (cups-daemon, cups-client: .ci/run installs them).
set -euo pipefail
pgrep -x cupsd >/dev/null || /usr/sbin/cupsd
for _ in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.1; done
lpstat -p Drucker >/dev/null 2>&1 || lpadmin -p Drucker -E -v file:///dev/null
lpadmin -d Drucker

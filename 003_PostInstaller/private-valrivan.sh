#!/usr/bin/env bash
# Runs a command with a private, empty /Valrivan; the rest of the filesystem is the machine's own.
#
#   003_PostInstaller/private-valrivan.sh COMMAND [ARGS...]
#
# Why: under MONO_IOMAP=all the PostInstaller's data folder \Valrivan\Konfigurator\ (CommonDocuments is
# "" under Mono) is /Valrivan/Konfigurator at the filesystem root, which BrineTix on this machine uses too.
# The command runs in its own mount namespace, chrooted into a tmpfs root that bind-mounts every top-level
# entry of / except /Valrivan, which is a fresh tmpfs. Nothing outside the namespace sees it, and the real
# /Valrivan (if any) is neither read nor written; /Valrivan vanishes when the command ends.
# Needs root, or unprivileged user namespaces (then it uses `unshare -r`).
set -euo pipefail

if [ "${1:-}" != "--inside-namespace" ]; then
  [ $# -gt 0 ] || { echo "usage: $0 COMMAND [ARGS...]" >&2; exit 2; }
  if [ "$(id -u)" = 0 ]; then
    exec unshare --mount --propagation private -- bash "${BASH_SOURCE[0]}" --inside-namespace "$PWD" "$@"
  else
    exec unshare --map-root-user --mount --propagation private -- bash "${BASH_SOURCE[0]}" --inside-namespace "$PWD" "$@"
  fi
fi
shift
cwd=$1; shift

root=$(mktemp -d /tmp/private-valrivan.XXXXXX)
mount -t tmpfs private-root "$root"
mount --make-unbindable "$root"          # keeps the new root out of the /tmp bind below
shopt -s dotglob nullglob
for entry in /*; do
  name=${entry#/}
  [ "$name" = Valrivan ] && continue
  if [ -L "$entry" ]; then
    ln -s "$(readlink "$entry")" "$root/$name"
  elif [ -d "$entry" ]; then
    mkdir "$root/$name"
    mount --rbind "$entry" "$root/$name"
  elif [ -e "$entry" ]; then
    touch "$root/$name"
    mount --bind "$entry" "$root/$name"
  fi
done
mkdir "$root/Valrivan"
mount -t tmpfs private-valrivan "$root/Valrivan"

rc=0
chroot "$root" /bin/bash -c 'cd "$1" && shift && exec "$@"' private-valrivan "$cwd" "$@" || rc=$?
# The mounts die with the namespace; only the empty mount-point folder is left in the real /tmp.
umount -l "$root" 2>/dev/null || true
rmdir "$root" 2>/dev/null || true
exit $rc

#!/usr/bin/env bash
# Runs the PostInstaller tests isolated, as they require:
#   tests/PostInstaller.Tests/run-tests.sh [dotnet test options...]
# - builds with the caller's HOME (NuGet restore), then runs `dotnet test --no-build` with
#   MONO_IOMAP=all, a scratch HOME (Mono reads HOME once at start-up, so the tests cannot set it),
#   a scratch MONO_REGISTRY_PATH (an already set one is kept), and a private /Valrivan
#   (003_PostInstaller/private-valrivan.sh), so the machine's /Valrivan/Konfigurator, HOME and
#   Mono registry are never touched. Needs root (or user namespaces).
set -euo pipefail
here=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
repo=$(cd "$here/../.." && pwd)
proj=$here/PostInstaller.Tests.vbproj

dotnet build -nologo -v q "$proj"

scratch=$(mktemp -d /tmp/postinstaller-tests.XXXXXX)
trap 'rm -rf "$scratch"' EXIT
mkdir -p "$scratch/home" "$scratch/registry"
export MONO_IOMAP=all
export MONO_REGISTRY_PATH=${MONO_REGISTRY_PATH:-$scratch/registry}
export DOTNET_CLI_HOME=${DOTNET_CLI_HOME:-$HOME}
export NUGET_PACKAGES=${NUGET_PACKAGES:-$HOME/.nuget/packages}
"$repo/003_PostInstaller/private-valrivan.sh" env HOME="$scratch/home" \
  dotnet test --no-build "$proj" "$@"

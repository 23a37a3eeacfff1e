#!/usr/bin/env bash
# Builds every part, the stand-ins and the tests, then runs the tests under Mono: WinForms under Xvfb,
# MONO_IOMAP=all for the code's backslash paths, Mono's registry in a scratch folder.
# The test projects run one after another: they share the program's data folder /Valrivan/Konfigurator;
# the PostInstaller's tests run in their own isolation (a private /Valrivan and a scratch HOME).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build Automat.slnx -nologo -clp:ErrorsOnly
export MONO_IOMAP=all
MONO_REGISTRY_PATH="$(mktemp -d)"
export MONO_REGISTRY_PATH
dotnet test tests/MelreTro.Tests/MelreTro.Tests.vbproj --no-build -nologo
bash stubs/Drucker/drucker.sh
xvfb-run -a dotnet test tests/BrineTix.Tests/BrineTix.Tests.vbproj --no-build -nologo
bash tests/PostInstaller.Tests/run-tests.sh -nologo

#!/usr/bin/env bash
# Builds the tests and runs them under Mono, with a virtual display, MONO_IOMAP=all for the
# add-in's backslash paths, and a fresh HOME (so a fresh Mono registry and Documents folder).
set -eu
cd "$(dirname "$0")/.."
dotnet build tests/DrateVel.Tests/DrateVel.Tests.vbproj -nologo -v q -clp:NoSummary
packages="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')"
xvfb-run -a env MONO_IOMAP=all HOME="$(mktemp -d)" \
    mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/DrateVel.Tests/bin/Debug/net48/DrateVel.Tests.dll "$@"

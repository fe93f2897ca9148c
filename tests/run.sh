#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono (under xvfb-run where there is no display).
set -e
cd "$(dirname "$0")/.."
dotnet build tests/SynoLin.Tests/SynoLin.Tests.vbproj
cd tests/SynoLin.Tests/bin/Debug/net48
MONO_IOMAP=all mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" SynoLin.Tests.dll -parallel none -noshadow "$@"

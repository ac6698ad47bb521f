#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono with a virtual display.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/MisEtiquetas.Tests/MisEtiquetas.Tests.vbproj -c Release
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
MONO_IOMAP=all xvfb-run -a mono "$runner" tests/MisEtiquetas.Tests/bin/Release/net48/MisEtiquetas.Tests.dll -parallel none "$@"

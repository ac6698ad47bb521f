#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono with a virtual display.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/MisEtiquetas.Tests/MisEtiquetas.Tests.vbproj -c Release
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# A home of their own: Mono's file dialog would otherwise start in the folder a former run left in ~/.mono.
HOME="$(mktemp -d)" MONO_IOMAP=all xvfb-run -a mono "$runner" tests/MisEtiquetas.Tests/bin/Release/net48/MisEtiquetas.Tests.dll -parallel none "$@"

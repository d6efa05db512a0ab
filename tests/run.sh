#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono and Xvfb, one at a time,
# beside the content server stand-in (stubs/serve.sh).
set -eu
cd "$(dirname "$0")/.."
dotnet build tests/GalleRix.Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
export XDG_DATA_HOME=$(mktemp -d)
bash stubs/serve.sh xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Debug/net48/GalleRix.Tests.dll -parallel none -noappdomain "$@"

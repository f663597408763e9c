#!/usr/bin/env bash
# Builds the library, its stand-ins, the example and the tests, then runs the tests under Mono
# and Xvfb. Without shadow copying, Mono finds libuser32.so beside the assemblies.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build example/Example.vbproj
dotnet build tests/RECore.Tests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Debug/net48/RECore.Tests.dll -parallel none -noshadow

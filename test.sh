#!/usr/bin/env bash
# Builds everything, then runs the tests under Xvfb against the data service's stand-in.
set -e
cd "$(dirname "$0")"
dotnet build -nologo -v q tests/NCov.Tests/NCov.Tests.vbproj
dotnet build -nologo -v q stubs/DataService/DataService.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
xvfb-run -a -s "-screen 0 1400x900x24" stubs/DataService/with-service.sh \
    mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/NCov.Tests/bin/Debug/NCov.Tests.dll -parallel none -noappdomain

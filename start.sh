#!/usr/bin/env bash
# Builds NCov and the data service's stand-in, then starts NCov against the stand-in.
set -e
cd "$(dirname "$0")"
dotnet build -nologo -v q src/NCov.vbproj
dotnet build -nologo -v q stubs/DataService/DataService.vbproj
exec stubs/DataService/with-service.sh mono src/bin/Debug/NCov.exe

#!/bin/bash
# Builds the program if needed, starts the stand-ins and runs the program under Mono.
set -e
cd "$(dirname "$0")/.."
[ -f 002_PribeLia/src/bin/Debug/net48/PribeLia.exe ] || dotnet build SVTool.sln
source stubs/standins.sh
exec mono 002_PribeLia/src/bin/Debug/net48/PribeLia.exe "$@"

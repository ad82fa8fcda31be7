#!/bin/bash
# Builds the solution, starts the stand-ins and runs the tests under Mono, with a registry of
# their own (Mono keeps HKCU under $HOME/.mono).
set -e
cd "$(dirname "$0")/.."
dotnet build SVTool.sln
source stubs/standins.sh
export NUGET_PACKAGES=${NUGET_PACKAGES:-$HOME/.nuget/packages} DOTNET_CLI_HOME=${DOTNET_CLI_HOME:-$HOME}
export HOME=$(mktemp -d)
dotnet test SVTool.sln --no-build "$@"

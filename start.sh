#!/usr/bin/env bash
# Starts the program: builds it when needed, starts the stand-in services, then runs it under Mono.
set -euo pipefail
cd "$(dirname "$0")"
[ -f src/bin/Release/net48/LANTAVAN.exe ] || dotnet build src/LANTAVAN.vbproj -c Release -nologo -v q
[ ! -f stubs/services/start.sh ] || bash stubs/services/start.sh
. ./env.sh
cd src/bin/Release/net48
mono LANTAVAN.exe "$@"

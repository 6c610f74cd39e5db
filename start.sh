#!/usr/bin/env bash
# Starts RenreLia under Mono on $DISPLAY, after bringing up the servers it needs (services.sh).
set -euo pipefail
cd "$(dirname "$0")"
bash services.sh
dotnet build src -v q -nologo
export TZDIR="$(bash stubs/zoneinfo.sh)" MONO_IOMAP=all
cd src/bin/Debug/net48
exec mono RenreLia.exe

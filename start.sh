#!/usr/bin/env bash
# Builds UpdateQUANETIA and starts it under Mono from its own folder (in a virtual display where there is none).
set -e
cd "$(dirname "$0")"
source stubs/services.sh
dotnet build src -c Release
cd src/bin/Release/net48
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then
    mono UpdateQUANETIA.exe
else
    xvfb-run -a mono UpdateQUANETIA.exe
fi

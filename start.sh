#!/usr/bin/env bash
# Builds and starts the journal with the stand-ins it needs (see README).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/KayakJournal.vbproj -c Release
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
    mono src/bin/Release/net48/KayakJournal.exe
else
    xvfb-run -a mono src/bin/Release/net48/KayakJournal.exe
fi

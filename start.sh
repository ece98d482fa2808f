#!/usr/bin/env bash
# Builds and starts the journal with the stand-ins it needs (see README): the SQL Server stand-in
# on the program's folder, the web site stand-in as the web proxy, and stubs/ on PATH for
# IExplore.exe.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/KayakJournal.vbproj -c Release
dotnet build stubs/SqlServer -c Release
dotnet build stubs/WebSite -c Release
out=src/bin/Release/net48
dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll 14330 "$out" &
sql=$!
dotnet stubs/WebSite/bin/Release/net10.0/WebSite.dll 18080 stubs/WebSite/pages &
web=$!
trap 'kill $sql $web' EXIT
sleep 2
export MONO_IOMAP=all
export http_proxy=http://127.0.0.1:18080
export PATH="$PWD/stubs:$PATH"
if [ -n "${DISPLAY:-}" ]; then
    mono "$out/KayakJournal.exe"
else
    xvfb-run -a mono "$out/KayakJournal.exe"
fi

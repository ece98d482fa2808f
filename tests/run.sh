#!/usr/bin/env bash
# Builds the journal, its tests and the stand-ins, starts the SQL Server stand-in on the tests'
# folder, then runs the tests under Xvfb with Mono.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/KayakJournal.Tests -c Release
dotnet build stubs/SqlServer -c Release
out=tests/KayakJournal.Tests/bin/Release/net48
rm -f "$out/Database1.mdf"
dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll 14330 "$out" &
sql=$!
trap 'kill $sql' EXIT
sleep 2
export MONO_IOMAP=all
timeout 1200 xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    "$out/KayakJournal.Tests.dll" -parallel none "$@"

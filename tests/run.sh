#!/usr/bin/env bash
# Builds the journal, its tests and the stand-ins, starts the SQL Server and web site stand-ins,
# then runs the tests under Xvfb with Mono, in a scratch home (desktop and settings) of their own.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/KayakJournal.Tests -c Release
dotnet build stubs/SqlServer -c Release
dotnet build stubs/WebSite -c Release
out=tests/KayakJournal.Tests/bin/Release/net48
scratch=$(mktemp -d)
mkdir -p "$scratch/pages" "$scratch/home"
rm -f "$out/Database1.mdf"
dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll 14330 "$out" &
sql=$!
dotnet stubs/WebSite/bin/Release/net10.0/WebSite.dll 18080 "$scratch/pages" > "$scratch/web.log" &
web=$!
trap 'kill $sql $web; rm -rf "$scratch"' EXIT
sleep 2
export MONO_IOMAP=all
export http_proxy=http://127.0.0.1:18080
export KAYAK_PAGES="$scratch/pages"
export IEXPLORE_LOG="$scratch/iexplore.log"
export PATH="$PWD/stubs:$PATH"
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
HOME="$scratch/home" timeout 1200 xvfb-run -a mono "$runner" "$out/KayakJournal.Tests.dll" -parallel none "$@"

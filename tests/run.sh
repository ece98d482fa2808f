#!/usr/bin/env bash
# Builds the journal and its tests, then runs the tests under Xvfb with Mono.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/KayakJournal.Tests -c Release
export MONO_IOMAP=all
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/KayakJournal.Tests/bin/Release/net48/KayakJournal.Tests.dll -parallel none

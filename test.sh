#!/bin/sh
# Builds the tests and runs them with xunit's console runner under Mono, on an Xvfb display,
# with the install folder that Form1 reads laid beside them.
set -e
cd "$(dirname "$0")"
dotnet build tests/Yahtzee.Tests.vbproj
form1/install/lay.sh tests/bin/Debug/net48
cd tests/bin/Debug/net48
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" Yahtzee.Tests.dll

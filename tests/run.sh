#!/usr/bin/env bash
# Builds the program and its tests, then runs every test under Xvfb with the stand-in engine and game
# site of stubs/; the results go to tests/results.xml.
cd "$(dirname "$0")/.." || exit 1
dotnet build tests/draviTix.Tests.vbproj -nologo -v q || exit 1
. stubs/site.sh
timeout 1500 xvfb-run -a -s "-screen 0 1600x1200x24" mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    tests/bin/Debug/net48/draviTix.Tests.dll -xml tests/results.xml

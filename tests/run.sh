#!/usr/bin/env bash
# Builds the program and its tests, then runs every test under Xvfb; the results go to tests/results.xml.
cd "$(dirname "$0")/.." || exit 1
dotnet build tests/draviTix.Tests.vbproj -nologo -v q || exit 1
xvfb-run -a -s "-screen 0 1280x1024x24" mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    tests/bin/Debug/net48/draviTix.Tests.dll -xml tests/results.xml

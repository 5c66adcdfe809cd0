#!/usr/bin/env bash
# Builds draviTix and starts it under Xvfb with a screen large enough for its main window, with the
# stand-in engine and game site of stubs/ (the site's log: stubs/site.log).
# Arguments go to the program: the last one is the URL it opens first.
cd "$(dirname "$0")" || exit 1
dotnet build src/draviTix.vbproj -nologo -v q || exit 1
. stubs/site.sh
cd src/bin/Debug/net48 || exit 1
xvfb-run -a -s "-screen 0 1600x1200x24" mono draviTix.exe "$@"

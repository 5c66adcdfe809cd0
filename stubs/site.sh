# Sourced by start.sh and tests/run.sh from the project's top folder: builds the stand-in browser
# engine, the stand-in game site and the stand-in user32, starts the site on 127.0.0.1 (its log:
# $SITE_LOG) and points Mono's WebBrowser and the program at them. The site stops when the calling
# script ends.
gcc -shared -fPIC -o stubs/user32/libuser32.so stubs/user32/user32.c -lX11 || exit 1
dotnet build stubs/engine/WebEngine.vbproj -nologo -v q || exit 1
dotnet build stubs/site/GameSite.vbproj -nologo -v q || exit 1
SITE_PORT=${SITE_PORT:-8631}
export SITE_LOG=${SITE_LOG:-$PWD/stubs/site.log}
mono stubs/site/bin/Debug/net48/GameSite.exe stubs/site/pages "$SITE_PORT" > "$SITE_LOG" 2>&1 &
site_pid=$!
trap 'kill $site_pid' EXIT
export LD_LIBRARY_PATH=$PWD/stubs/user32${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}
export MONO_BROWSER_ENGINE=webkit MONO_PATH=$PWD/stubs/engine/bin/Debug/net48 http_proxy=http://127.0.0.1:$SITE_PORT
unset no_proxy NO_PROXY

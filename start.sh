#!/bin/bash
# Builds Blocker Web and starts it under Mono from the working folder run/, with stubs/ first on PATH.
# Under Mono on Linux the hosts path C:\Windows\System32\drivers\etc\hosts is a file of exactly that name in
# run/; it is seeded from stubs/hosts when absent. Needs a display (xvfb-run -a ./start.sh); port 80 as root.
set -e
cd "$(dirname "$0")"
dotnet build src/BlockerWeb.vbproj -nologo -v q
mkdir -p run
hosts='run/C:\Windows\System32\drivers\etc\hosts'
[ -f "$hosts" ] || cp stubs/hosts "$hosts"
cd run
PATH="$PWD/../stubs:$PATH" exec mono ../src/bin/Debug/net48/BlockerWeb.exe

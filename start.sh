#!/bin/sh
# Builds and starts LordeTra with the stand-ins from stubs/ beside it: the vendor's web services
# (stubs/server/server.cs, reached through http_proxy) and the browser (stubs/bin/xdg-open).
# On a desktop: ./start.sh   Here, under Xvfb: xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" ./start.sh
set -e
cd "$(dirname "$0")"
dotnet build 001_LordeTra/src/LordeTra.vbproj -nologo -v q
mkdir -p outbox
dotnet run --file stubs/server/server.cs -- 0 outbox > outbox/server.log &
SERVER=$!
trap 'kill $SERVER' EXIT
until grep -q '^listening on' outbox/server.log; do sleep 0.2; done
PORT=$(sed -n 's/^listening on 127.0.0.1:\([0-9]*\)$/\1/p' outbox/server.log)
PATH="$PWD/stubs/bin:$PATH" http_proxy="http://127.0.0.1:$PORT" mono 001_LordeTra/src/bin/Debug/net48/LordeTra.exe

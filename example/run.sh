#!/usr/bin/env bash
# Starts the example: builds it and the forum feed stand-in, starts the stand-in on a free port on
# 127.0.0.1, runs the example with http_proxy pointing at it and stops the stand-in afterwards.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build example/Example.vbproj
dotnet build stubs/FeedServer/FeedServer.vbproj
portfile=$(mktemp)
mono stubs/FeedServer/bin/Debug/net48/FeedServer.exe stubs/feeds > "$portfile" &
server=$!
trap 'kill $server; rm -f "$portfile"' EXIT
until [ -s "$portfile" ]; do sleep 0.2; done
http_proxy="http://127.0.0.1:$(head -n 1 "$portfile")" mono example/bin/Debug/net48/Example.exe

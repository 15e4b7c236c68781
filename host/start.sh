#!/usr/bin/env bash
# Builds and starts the application at http://127.0.0.1:8080/: fastcgi-mono-server4 runs it, and the
# stand-in structure services under /stubs/, behind nginx.
# Stops with Ctrl-C or SIGTERM.
set -e
cd "$(dirname "$0")/.."
dotnet build BaseProjectApplication.sln
mkdir -p host/run
trap 'kill $(jobs -p) 2>/dev/null' EXIT
trap 'exit 0' INT TERM
fastcgi-mono-server4 /applications=/:"$PWD/005_BaseProjectApplication/src",/stubs:"$PWD/stubs" /socket=tcp:127.0.0.1:9000 &
nginx -p "$PWD/" -c host/nginx.conf &
wait

#!/usr/bin/env bash
# Builds, starts the application with host/start.sh, runs the tests against it, then stops it.
set -e
cd "$(dirname "$0")/.."
host/start.sh > host/start.log 2>&1 &
trap 'kill $! 2>/dev/null; wait' EXIT
for i in $(seq 120); do
    curl -sf -o /dev/null http://127.0.0.1:8080/stubs/wsstructure.asmx && break
    sleep 1
done
dotnet test BaseProjectApplication.sln

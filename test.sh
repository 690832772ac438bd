#!/usr/bin/env bash
# Builds every project, starts the back end's stand-in (stubs/DpPosApi) on a free local port
# with a fresh database, runs the tests against it under mono with xunit.runner.console, and
# stops the stand-in whatever the outcome.
set -euo pipefail
cd "$(dirname "$0")"
for project in src/*.vbproj stubs/*/*.vbproj example/*.vbproj tests/*.vbproj; do
    dotnet build "$project" -nologo -v quiet
done
work=$(mktemp -d)
port=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
mono stubs/DpPosApi/bin/Debug/net48/DpPosApi.exe "$port" "$work/DpPosApi.db" test-apikey test-authkey > "$work/stub.log" 2>&1 &
stub=$!
trap 'kill $stub; rm -rf "$work"' EXIT
until grep -q listening "$work/stub.log"; do
    kill -0 $stub || { cat "$work/stub.log"; exit 1; }
    sleep 0.2
done
export DPPOSAPI_URL="http://localhost:$port/DpPosApi.asmx"
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
status=0
output=$(mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/net48/garteren.Tests.dll -noappdomain) || status=$?
echo "$output"
echo "$output" | sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' |
    awk '{ print "tests: " ($1 - $2 - $3 - $4) " passed, " ($2 + $3) " failed, " $4 " skipped" }'
exit $status

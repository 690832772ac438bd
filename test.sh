#!/usr/bin/env bash
# Builds every project, then runs the tests under mono with xunit.runner.console.
set -euo pipefail
cd "$(dirname "$0")"
for project in src/*.vbproj tests/*.vbproj; do
    dotnet build "$project" -nologo -v quiet
done
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
status=0
output=$(mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/net48/garteren.Tests.dll) || status=$?
echo "$output"
echo "$output" | sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' |
    awk '{ print "tests: " ($1 - $2 - $3 - $4) " passed, " ($2 + $3) " failed, " $4 " skipped" }'
exit $status

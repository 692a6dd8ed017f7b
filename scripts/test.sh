#!/usr/bin/env bash
# Builds everything, starts the site with its seeded database (scripts/start.sh), and runs the tests against it.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
bash "$root/scripts/start.sh"
dotnet build "$root/tests/Tests.vbproj" -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
set +e
mono "$runner" "$root/tests/bin/Debug/net48/Tests.dll" | tee /tmp/security-tests.log
status=${PIPESTATUS[0]}
set -e
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' /tmp/security-tests.log | tail -1)
if [ -n "$summary" ]; then
    read -r total errors failed <<<"$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
    echo "$((total - errors - failed)) passed, $((errors + failed)) failed"
fi
exit "$status"

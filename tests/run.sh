#!/usr/bin/env bash
# Installs what is missing, builds, prepares this machine (with the tests' own settings and files
# under tests/run) and runs the tests under Xvfb.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$top/tests" -nologo -v q
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
export HOME="$top/tests/run/home"
"$top/scripts/prepare.sh" "$top/tests/run"
cd "$top/tests/run"
status=0
LANG=es_MX.UTF-8 timeout 900 xvfb-run -a mono "$runner" "$top/tests/bin/Debug/net48/tests.dll" -parallel none -noshadow |
    tee xunit.log || status=$?
awk -F'[:,]' '/Total:/ { print $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed" }' xunit.log
exit $status

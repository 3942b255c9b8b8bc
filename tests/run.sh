#!/bin/bash
# Builds the program, the driver library's stand-in and the tests, then runs the tests under
# Mono and Xvfb with the xunit console runner; ends with a "N passed, N failed" line.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build EvroLio.Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
status=0
xvfb-run -a mono "$runner" bin/Debug/net48/EvroLio.Tests.exe -noshadow | tee bin/test-output.txt || status=$?
sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/\1 \2 \3 \4/p' bin/test-output.txt |
    awk '{ printf "%d passed, %d failed, %d skipped\n", $1 - $2 - $3 - $4, $2 + $3, $4 }'
exit $status

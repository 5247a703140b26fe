#!/usr/bin/env bash
# Builds both programs and their tests, then runs every test on a virtual display (Xvfb) with a
# window manager, which minimizing needs, and ends with the line "N passed, N failed".
set -o pipefail
cd "$(dirname "$0")"
dotnet build 002_LorviTia/tests -nologo -v q && dotnet build 001_BatchItAll/tests -nologo -v q || exit 1
runner=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
log=$(mktemp)
xvfb-run -a bash -c "openbox >/dev/null 2>&1 & mono $runner 002_LorviTia/tests/bin/Debug/net48/LorviTia.Tests.dll 001_BatchItAll/tests/bin/Debug/net48/BatchItAll.Tests.dll -parallel none" | tee "$log"
status=$?
sed -n 's/.*Total: *\([0-9]*\), Errors: *[0-9]*, Failed: *\([0-9]*\), Skipped: *\([0-9]*\).*/\1 \2 \3/p' "$log" |
    awk '{ t += $1; f += $2; s += $3 } END { print t - f - s " passed, " f " failed, " s " skipped" }'
rm -f "$log"
exit $status

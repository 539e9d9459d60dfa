#!/usr/bin/env bash
# Builds the solution and runs the tests under Mono and Xvfb; prints "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build GoldPassCage.slnx -nologo -v q || exit 1
cd tests/bin/Debug/net48
testy() {
  MONO_IOMAP=all xvfb-run -a mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    GoldPassCage.Tests.dll -noappdomain -parallel none -xml ../../../results.xml
}
testy
rc=$?
# Xvfb that did not come up in time leaves Windows Forms without a display: run once more
if grep -q 'XplatUIX11.GetInstance' ../../../results.xml; then testy; rc=$?; fi
total=$(grep -o 'total="[0-9]*"' ../../../results.xml | head -1 | grep -o '[0-9]*')
failed=$(grep -o ' failed="[0-9]*"' ../../../results.xml | head -1 | grep -o '[0-9]*')
errors=$(grep -o 'errors="[0-9]*"' ../../../results.xml | head -1 | grep -o '[0-9]*')
failed=$(( ${failed:-0} + ${errors:-0} ))
echo "$(( ${total:-0} - failed )) passed, $failed failed"
[ "$rc" -eq 0 ] && [ "$failed" -eq 0 ] && [ "${total:-0}" -gt 0 ]

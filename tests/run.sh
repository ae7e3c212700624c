#!/bin/bash
# Builds the program and its tests, prepares this machine as start.sh does (support file,
# time-server stand-in), runs every test under Xvfb and ends with "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
source ./start.sh prepare
dotnet build -v q -nologo tests/WinRFCalc.Tests.vbproj
RUNNER="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
set +e
xvfb-run -a bash -c "openbox > /dev/null 2>&1 & sleep 1; mono '$RUNNER' tests/bin/Debug/net48/WinRFCalc.Tests.dll -noshadow -parallel none" | tee /tmp/winrfcalc-tests.log
rc=${PIPESTATUS[0]}
total=$(grep -aoE "Total: [0-9]+" /tmp/winrfcalc-tests.log | tail -1 | grep -aoE "[0-9]+")
failed=$(grep -aoE "Failed: [0-9]+" /tmp/winrfcalc-tests.log | tail -1 | grep -aoE "[0-9]+")
errors=$(grep -aoE "Errors: [0-9]+" /tmp/winrfcalc-tests.log | tail -1 | grep -aoE "[0-9]+")
skipped=$(grep -aoE "Skipped: [0-9]+" /tmp/winrfcalc-tests.log | tail -1 | grep -aoE "[0-9]+")
failed=$(( ${failed:-0} + ${errors:-0} ))
echo "$(( ${total:-0} - ${failed} - ${skipped:-0} )) passed, ${failed} failed"
[ "$rc" = 0 ] && [ -n "$total" ] && [ "$failed" = 0 ]

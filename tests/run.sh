#!/usr/bin/env bash
# Builds the program, the SQL Server stand-in and the tests, runs every test under Mono and
# prints "N passed, N failed". Without a DISPLAY it starts Xvfb for the windows.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build -c Release stubs/SqlServerStandIn/SqlServerStandIn.vbproj -nologo -v q
dotnet build tests/SeaAnglingTickList.Tests/SeaAnglingTickList.Tests.vbproj -nologo -v q
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  xvfb=$!
  trap 'kill $xvfb' EXIT
  export DISPLAY=:97
  sleep 2
fi
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
results=$(mktemp)
status=0
MONO_IOMAP=all mono "$runner" tests/SeaAnglingTickList.Tests/bin/Debug/net48/SeaAnglingTickList.Tests.dll -noshadow -xml "$results" || status=$?
total=$(grep -o ' total="[0-9]*"' "$results" | grep -o '[0-9]*' || echo 0)
failed=$(grep -o ' failed="[0-9]*"' "$results" | grep -o '[0-9]*' || echo 0)
passed=$(grep -o ' passed="[0-9]*"' "$results" | grep -o '[0-9]*' || echo 0)
echo "${passed:-0} passed, ${failed:-0} failed"
[ "${total:-0}" -gt 0 ] || status=1
exit $status

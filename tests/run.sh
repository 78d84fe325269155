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
summary=$(grep -o '<assembly [^>]*' "$results" || true)
count() { echo "$summary" | grep -o " $1=\"[0-9]*\"" | grep -o '[0-9]*' || echo 0; }
total=$(count total)
echo "$(count passed) passed, $(count failed) failed"
[ "${total:-0}" -gt 0 ] || status=1
exit $status

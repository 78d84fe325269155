#!/usr/bin/env bash
# Starts the diary the way a user runs it: builds if needed, lays out the program folder in a
# working folder shaped like the Windows disk (disk/C:/Program Files/Example Vendor/Anglers Diary),
# starts the SQL Server stand-in on the port that app.config names, and runs the program under Mono.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
disk=${DISK:-$here/disk}
prog="$disk/C:/Program Files/Example Vendor/Anglers Diary"
dotnet build -c Release "$here/stubs/SqlServerStandIn/SqlServerStandIn.vbproj" -nologo -v q
dotnet build -c Release "$here/src/SeaAnglingTickList.vbproj" -nologo -v q
mkdir -p "$prog"
out="$here/src/bin/Release/net48"
cp "$out"/*.exe "$out"/*.dll "$out"/*.config "$out"/*.sql "$prog/"
cp -n "$out"/*.txt "$prog/"
dotnet "$here/stubs/SqlServerStandIn/bin/Release/net10.0/SqlServerStandIn.dll" 14330 "$prog" \
  "$prog/AnglersDiary.sql" "$prog/Species.sql" "$prog/Location.sql" > "$disk/standin.log" 2>&1 &
standin=$!
trap 'kill $standin' EXIT
until grep -q listening "$disk/standin.log"; do sleep 0.2; kill -0 $standin; done
cd "$disk"
MONO_IOMAP=all mono "$prog/SeaAnglingTickList.exe"

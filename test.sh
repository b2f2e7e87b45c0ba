#!/usr/bin/env bash
# Builds the program, its stand-ins and tests, starts the SQL Server stand-in on a fresh database,
# and runs every test under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
dotnet build tests/Contacts.Tests/Contacts.Tests.vbproj -nologo -v q
work=$(mktemp -d)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 51434 "$work/test.db" > "$work/sqlserver.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null; rm -rf "$work"' EXIT
for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/51434) 2>/dev/null && break; sleep 0.2; done
export SSTPREVIEW_OUTPUT_DIR="$work/reports" LAUNCH_LOG="$work/launches.log" PATH="$PWD/tests/tools:$PATH" HOME="$work"
mkdir -p "$SSTPREVIEW_OUTPUT_DIR"
set +e
timeout 1800 xvfb-run -a mono "$runner" \
  tests/Contacts.Tests/bin/Debug/net48/Contacts.Tests.dll -parallel none -noshadow | tee "$work/xunit.log"
set -e
kill -0 $server 2>/dev/null || { echo "The SQL Server stand-in stopped:"; tail -20 "$work/sqlserver.log"; }
summary=$(grep -E "Total: [0-9]+" "$work/xunit.log" | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<< "$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<< "$summary")
[ -n "$total" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - failed)) passed, $failed failed"
[ "$failed" = 0 ]

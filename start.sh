#!/usr/bin/env bash
# Starts the SQL Server stand-in (database file data/Contacts.db) and then the program as its suite
# launches it. Arguments replace the default startup argument 05496 FullRights.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
dotnet build src/Contacts.vbproj -nologo -v q
mkdir -p data
if ! (echo > /dev/tcp/127.0.0.1/51433) 2>/dev/null; then
  dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 51433 data/Contacts.db > data/sqlserver.log 2>&1 &
  server=$!
  trap 'kill $server 2>/dev/null' EXIT
  for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/51433) 2>/dev/null && break; sleep 0.2; done
fi
# The suite passes its startup argument unquoted, as two words.
mono src/bin/Debug/net48/Contacts.exe ${*:-05496 FullRights}

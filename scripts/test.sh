#!/usr/bin/env bash
# Installs what is missing, sets up the PDF printer queue, builds, starts the SQL Server stand-in
# on port 14330 with a fresh database file, runs the tests under Xvfb, and stops the stand-in.
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
bash scripts/printer.sh
export MONO_IOMAP=all
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
db=$(mktemp -u /tmp/prinelia-test-XXXXXX.db)
mono stubs/SqlServer/bin/Debug/net48/SqlServerStandIn.exe 14330 "$db" > /tmp/prinelia-sqlserver.log 2>&1 &
stub=$!
trap 'kill $stub 2>/dev/null; rm -f "$db"' EXIT
for i in $(seq 50); do grep -q "stand-in on" /tmp/prinelia-sqlserver.log && break; sleep 0.2; done
xvfb-run -a dotnet test tests/PrineLia.Tests.vbproj

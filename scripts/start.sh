#!/usr/bin/env bash
# Builds PrineLia and puts the Excel stand-in into its folder, sets up the PDF printer queue, starts
# the SQL Server stand-in on 127.0.0.1:1433 (database data/prinelia.db) when it is not already
# running, then starts the program (under Xvfb where there is no display).
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
bash scripts/printer.sh
export MONO_IOMAP=all
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
dotnet build src/PrineLia.vbproj -nologo -v q
dotnet build stubs/Excel/Excel.vbproj -nologo -v q
cp stubs/Excel/bin/Debug/net48/ExcelStandIn.dll src/bin/Debug/net48/
if ! (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  mkdir -p data
  nohup mono stubs/SqlServer/bin/Debug/net48/SqlServerStandIn.exe 1433 data/prinelia.db > data/sqlserver.log 2>&1 &
  for i in $(seq 50); do grep -q "stand-in on" data/sqlserver.log && break; sleep 0.2; done
fi
if [ -n "$DISPLAY" ]; then mono src/bin/Debug/net48/PrineLia.exe; else xvfb-run -a mono src/bin/Debug/net48/PrineLia.exe; fi

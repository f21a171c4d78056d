#!/usr/bin/env bash
# Builds and starts PrineLia (under Xvfb where there is no display).
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
dotnet build src/PrineLia.vbproj -nologo -v q
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then mono src/bin/Debug/net48/PrineLia.exe; else xvfb-run -a mono src/bin/Debug/net48/PrineLia.exe; fi

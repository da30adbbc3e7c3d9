#!/usr/bin/env bash
# Sets up (existing data kept), builds and starts the module: scripts/run.sh [Form] [Id]
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
dotnet build src/FalconOpe.vbproj -c Release -nologo -v q
export MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then exec xvfb-run -a mono src/bin/Release/net48/FalconOpe.exe "$@"; fi
exec mono src/bin/Release/net48/FalconOpe.exe "$@"

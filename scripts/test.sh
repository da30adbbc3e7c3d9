#!/usr/bin/env bash
# Sets up (database loaded afresh), builds and runs the NUnit tests under Mono and Xvfb.
set -e -o pipefail
cd "$(dirname "$0")/.."
bash scripts/setup.sh fresh
dotnet build tests/FalconOpe.Tests/FalconOpe.Tests.vbproj -c Release -nologo -v q
runner=$(ls ~/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe)
export MONO_IOMAP=all
out=$(mktemp)
rc=0
timeout 1800 xvfb-run -a mono "$runner" --inprocess --noresult tests/FalconOpe.Tests/bin/Release/net48/FalconOpe.Tests.dll | tee "$out" || rc=$?
sed -n 's/.*Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' "$out"
exit $rc

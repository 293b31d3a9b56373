#!/usr/bin/env bash
# Builds PageLock and its tests, then runs every test under Mono and Xvfb with HOME pointed at a
# fresh folder, so the settings start as a new, unregistered install.
set -eu
cd "$(dirname "$0")/.."
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe"
dotnet build tests/PageLock.Tests.vbproj -nologo -v q
out=$(mktemp)
set +e
HOME=$(mktemp -d) MONO_IOMAP=all xvfb-run -a mono "$runner" tests/bin/Debug/net48/PageLock.Tests.dll --noresult | tee "$out"
status=${PIPESTATUS[0]}
set -e
sed -n 's/.*Passed: \([0-9]*\), Failed: \([0-9]*\),.*/\1 passed, \2 failed/p' "$out"
exit "$status"

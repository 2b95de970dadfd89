#!/usr/bin/env bash
# README's test command: installs what is missing, builds, and runs every test under Xvfb with
# MONO_IOMAP=all, closing with a line "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
bash setup.sh
dotnet build tests/WindowsApplication22.Tests.vbproj -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
set +e
MONO_IOMAP=all xvfb-run -a mono "$runner" tests/bin/Debug/net48/WindowsApplication22.Tests.dll -noappdomain | tee tests/bin/xunit.log
status=${PIPESTATUS[0]}
summary=$(grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' tests/bin/xunit.log) || exit 1
read -r total errors failed skipped <<<"$(echo "$summary" | grep -oE '[0-9]+' | tr '\n' ' ')"
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed"
exit "$status"

#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono and Xvfb (-noreset: a
# program test starts the program while no other client holds the display, which Xvfb would reset).
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/TALLENIA.Tests.vbproj -nologo -v q
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
set +e
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono "$runner" tests/bin/Debug/net48/TALLENIA.Tests.dll -noshadow | tee /tmp/tallenia-tests.log
rc=${PIPESTATUS[0]}
set -e
# The plain closing line: N passed, N failed.
summary=$(grep -oE "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" /tmp/tallenia-tests.log | tail -1)
read -r total errors failed skipped <<<"$(echo "$summary" | grep -oE "[0-9]+" | tr '\n' ' ')"
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
exit "$rc"

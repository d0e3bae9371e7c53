#!/usr/bin/env bash
# Builds the program and its tests, then runs them on Mono with the net48 console runner of xunit.
# The runner's summary is checked as well: an End in the program would stop the run with exit code 0.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/Tests.vbproj
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
MONO_IOMAP=all mono "$runner" tests/bin/Debug/net48/Tests.dll | tee tests/bin/result.txt
grep -q "Errors: 0, Failed: 0" tests/bin/result.txt

#!/usr/bin/env bash
# Builds the ten programs and the simulated cards in stubs/, then runs the tests, which open
# the programs' forms on a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build Programs.slnx
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
for tests in CsTests VbTests; do
    xvfb-run -a -s "-screen 0 1024x768x24" mono "$runner" "tests/$tests/bin/$tests/Debug/net48/$tests.dll" -parallel none -noappdomain
done

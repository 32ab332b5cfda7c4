#!/usr/bin/env bash
# Builds the six programs, the fan library stand-in and the tests, then runs the tests under Mono.
# The tests show real forms: run it where there is an X display, else as `xvfb-run -a ./build-and-test.sh`.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/FanTestBenches.Tests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/bin/Debug/net48/FanTestBenches.Tests.dll -noshadow -parallel none

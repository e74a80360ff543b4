#!/bin/bash
# Builds the program, its stand-ins and its tests, then runs the tests under Mono inside Xvfb.
set -e
cd "$(dirname "$0")"
dotnet build tests/RestorationHelper.Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
xvfb-run -a -s "-screen 0 1024x768x24" mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/net48/RestorationHelper.Tests.dll

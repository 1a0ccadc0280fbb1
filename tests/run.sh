#!/usr/bin/env bash
# Builds everything and runs all tests under Xvfb against a fresh copy of the installed database.
set -e
top=$(cd "$(dirname "$0")/.." && pwd)
bash "$top/stubs/host.sh" --fresh
bash "$top/stubs/printer.sh"
dotnet build "$top/tests/Tests.vbproj" -c Release -nologo -v q
export MONO_IOMAP=all
timeout 1800 xvfb-run -a -s "-screen 0 1024x768x24" mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
  "$top/tests/bin/Release/net48/Tests.dll" -parallel none "$@"

#!/bin/bash
# Builds the program, the stand-ins and the tests, then runs every test under Xvfb.
set -e
cd "$(dirname "$0")/.."
bash tools/printer.sh
dotnet build tests/EzWagez.Tests -nologo -v q
RUNNER=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
LANG=en_US.UTF-8 MONO_IOMAP=all xvfb-run -a mono --debug "$RUNNER" tests/EzWagez.Tests/bin/Debug/net48/EzWagez.Tests.dll -parallel none

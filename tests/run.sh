#!/bin/sh
# Builds the program and its tests, then runs the tests under Mono on a virtual display.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/Renovation12.Tests
export LANG=en_US.UTF-8 MONO_IOMAP=all
# The tests run in the runner's own AppDomain (--domain=None), which finds their assemblies here.
export MONO_PATH=tests/Renovation12.Tests/bin/Debug/net48
runner=$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3" -name nunit3-console.exe)
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" --inprocess --domain=None --result=tests/TestResult.xml \
    tests/Renovation12.Tests/bin/Debug/net48/Renovation12.Tests.dll "$@"

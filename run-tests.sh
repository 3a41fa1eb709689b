#!/bin/bash
# Builds both programs, the stand-ins and the tests, and runs the tests under mono and Xvfb.
set -e
cd "$(dirname "$0")"
dotnet build Mohaseb.slnx
PACKAGES=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
export MONO_IOMAP=all
xvfb-run -a mono "$PACKAGES/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/Mohaseb.Tests.dll

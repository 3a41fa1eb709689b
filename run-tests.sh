#!/bin/bash
# Builds both programs, the stand-ins and the tests, and runs the tests under mono and Xvfb, with a
# fresh MOHASEB.mdb beside the tests and the SQL Server stand-in (started on a fresh data folder
# unless one is listening already).
set -e
cd "$(dirname "$0")"
dotnet build Mohaseb.slnx
rm -f tests/bin/Debug/MOHASEB.mdb
sqlite3 tests/bin/Debug/MOHASEB.mdb < 003_MohasebA/src/MOHASEB.sql
source stubs/SqlServer/serve.sh tests/bin/Debug/data fresh
PACKAGES=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
xvfb-run -a mono "$PACKAGES/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/Mohaseb.Tests.dll -parallel none

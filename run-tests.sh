#!/bin/bash
# Builds both programs, the stand-ins and the tests, and runs the tests under mono and Xvfb, with a
# fresh MOHASEB.mdb beside the tests and the SQL Server stand-in (started on a fresh data folder
# unless one is listening already).
set -e
cd "$(dirname "$0")"
dotnet build Mohaseb.slnx
rm -f tests/bin/Debug/MOHASEB.mdb
sqlite3 tests/bin/Debug/MOHASEB.mdb < 003_MohasebA/src/MOHASEB.sql
export NTLM_USER_FILE=$PWD/tests/bin/Debug/ntlm_users
echo "$(hostname):$(whoami):mohaseb" > $NTLM_USER_FILE
export MONO_IOMAP=all
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  rm -rf tests/bin/Debug/data
  mono stubs/SqlServer/bin/Debug/SqlServer.exe tests/bin/Debug/data 002_MohasebS/src/RALLANIA.sql &
  SERVER=$!
  trap 'kill $SERVER 2>/dev/null' EXIT
  for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
fi
PACKAGES=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
xvfb-run -a mono "$PACKAGES/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/Mohaseb.Tests.dll -parallel none

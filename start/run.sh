#!/bin/bash
# Starts MohasebA or MohasebS (the argument; MohasebS if none) from this checkout. It builds what is
# missing, makes MOHASEB.mdb next to the program from 003_MohasebA/src/MOHASEB.sql on the first
# start, starts the SQL Server stand-in (stubs/SqlServer, instance SQLEXPRESS, database RALLANIA
# made from 002_MohasebS/src/RALLANIA.sql on its first start) unless one is listening already,
# runs the program and stops the stand-in it started when the program ends. Both programs need
# both stores: each main menu opens screens of the other program.
# Without a display: xvfb-run -a start/run.sh MohasebA
set -e
cd "$(dirname "$0")/.."
PROG=${1:-MohasebS}
OUT=start/$PROG/bin/Debug
SQL=stubs/SqlServer/bin/Debug
if [ ! -f $OUT/$PROG.exe ] || [ ! -f $SQL/SqlServer.exe ]; then dotnet build Mohaseb.slnx; fi
[ -f $OUT/MOHASEB.mdb ] || sqlite3 $OUT/MOHASEB.mdb < 003_MohasebA/src/MOHASEB.sql
source stubs/SqlServer/serve.sh stubs/SqlServer/bin/data
cd $OUT && mono $PROG.exe

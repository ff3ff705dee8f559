#!/bin/bash
# Builds the wizard and the stand-in SQL Server, makes the empty databases K1 from db/ where none
# exist, starts the stand-in, points the Oracle stand-in at its folder and account, and starts
# the wizard. Headless: xvfb-run -a ./start.sh
set -euo pipefail
cd "$(dirname "$0")"
DATA=${DATA:-$PWD/data}
mkdir -p "$DATA/sqlserver" "$DATA/oracle"
[ -f "$DATA/sqlserver/K1.db" ] || sqlite3 "$DATA/sqlserver/K1.db" < db/sqlserver.sql
[ -f "$DATA/oracle/K1.db" ] || sqlite3 "$DATA/oracle/K1.db" < db/oracle.sql
export ORACLE_DATA_DIR="$DATA/oracle" ORACLE_USER=K1 ORACLE_PASSWORD=report
dotnet build src -v quiet -nologo
dotnet build stubs/SqlServer -v quiet -nologo
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe "$DATA/sqlserver" k1 report &
SERVER=$!
trap 'kill $SERVER' EXIT
mono src/bin/Debug/net48/RecFind2K1Report.exe

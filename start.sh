#!/bin/bash
# Builds the wizard and the stand-in SQL Server, makes an empty database K1 from db/ where none
# exists, starts the stand-in and then the wizard. Headless: xvfb-run -a ./start.sh
set -euo pipefail
cd "$(dirname "$0")"
DATA=${DATA:-$PWD/data}
mkdir -p "$DATA/sqlserver"
[ -f "$DATA/sqlserver/K1.db" ] || sqlite3 "$DATA/sqlserver/K1.db" < db/sqlserver.sql
dotnet build src -v quiet -nologo
dotnet build stubs/SqlServer -v quiet -nologo
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe "$DATA/sqlserver" k1 report &
SERVER=$!
trap 'kill $SERVER' EXIT
mono src/bin/Debug/net48/RecFind2K1Report.exe

#!/usr/bin/env bash
# Builds the program, starts the SQL Server stand-in (stubs/SqlServerStandIn) on 127.0.0.1:1433 with the
# database file $DRUGSTORE_DB (drugstore.db by default, made from src/Drugstore.Data/drugstore.sql when
# absent), then runs the program, or the command given as arguments, and stops the stand-in after it.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build Drugstore.sln -v quiet -nologo
dotnet stubs/SqlServerStandIn/bin/Debug/net10.0/SqlServerStandIn.dll "${DRUGSTORE_DB:-drugstore.db}" src/Drugstore.Data/drugstore.sql &
stand_in=$!
trap 'kill $stand_in' EXIT
until (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; do sleep 0.2; done
if [ $# -eq 0 ]; then set -- mono src/Drugstore/bin/Debug/net48/Drugstore.exe; fi
"$@"

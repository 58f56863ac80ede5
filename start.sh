#!/bin/bash
# Starts the SQL Server stand-in (it makes data/MIBENIA.db from db/MIBENIA.sql on first run) on the
# port that src/app.config names, then MIBENIA under Mono. Needs a display.
set -e
cd "$(dirname "$0")"
PORT=$(grep -o "127.0.0.1,[0-9]*" src/app.config | head -1 | cut -d, -f2)
dotnet build -c Release stubs/SqlServer/SqlServer.vbproj -v q -nologo
dotnet build -c Release src/MIBENIA.vbproj -v q -nologo
mkdir -p data
dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll --port $PORT --db data/MIBENIA.db --script db/MIBENIA.sql > data/sqlserver.log 2>&1 &
SERVER=$!
trap 'kill $SERVER 2>/dev/null || true' EXIT
for i in $(seq 1 300); do grep -q ready data/sqlserver.log && break; sleep 0.2; done
MONO_IOMAP=all mono src/bin/Release/net48/MIBENIA.exe

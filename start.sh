#!/usr/bin/env bash
# Starts galbeRio: builds it, starts the SQL Server stand-in (stubs/SqlServer) on 127.0.0.1:14330
# with the database data/galbeRio.db (made from src/Database/schema.sql when missing), then Form1.
set -e
cd "$(dirname "$0")"
dotnet build -v q stubs/SqlServer/SqlServer.vbproj
dotnet build -v q src/galbeRio.vbproj
mkdir -p data
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe 14330 data/galbeRio.db src/Database/schema.sql &
stub=$!
trap 'kill $stub 2>/dev/null' EXIT
for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.2; done
# The program reads and shows dates as dd/MM/yyyy (SQL style 103), so it runs in a culture that writes dates that way (British English).
LANG=en_GB.UTF-8 MONO_IOMAP=all mono src/bin/Debug/net48/galbeRio.exe

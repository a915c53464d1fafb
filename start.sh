#!/usr/bin/env bash
# Starts the SQL Server stand-in (building it and the program where needed; the database is made from
# src/Database/welnerex.sql the first time), then the program under Xvfb. The port is the one conn.txt names.
set -e
cd "$(dirname "$0")"
DATA=${WELNEREX_DATA:-$HOME/.welnerex}
[ -f stubs/sqlserver/bin/Debug/net10.0/sqlserver.dll ] || dotnet build stubs/sqlserver/sqlserver.vbproj -nologo -v q
[ -f src/bin/Debug/welnerex.exe ] || dotnet build src/welnerex.vbproj -nologo -v q
dotnet stubs/sqlserver/bin/Debug/net10.0/sqlserver.dll --port 14330 --data "$DATA" --script src/Database/welnerex.sql &
srv=$!
trap 'kill $srv 2>/dev/null' EXIT
sleep 2
cd src/bin/Debug
export MONO_IOMAP=all
# Its own display holds the widest form (users_move), with openbox so that the main window opens maximized.
if [ -n "$DISPLAY" ]; then mono welnerex.exe; else xvfb-run -a -s "-screen 0 1920x1080x24" sh -c 'openbox & mono welnerex.exe'; fi

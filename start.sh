#!/usr/bin/env bash
# Starts the program as its users run it: under Mono, in the working folder ./run, with the four
# databases under C:/PLCData/ made from the shipped schema where they are missing.
set -e
cd "$(dirname "$0")"
dotnet build Menu/src/Menu.vbproj -v q -nologo
mkdir -p "run/C:/PLCData"
for s in schema/*.sql; do
  f="run/C:/PLCData/$(basename "$s" .sql).mdb"
  [ -f "$f" ] || sqlite3 "$f" < "$s"
done
cd run
exec mono ../Menu/src/bin/Debug/Menu.exe

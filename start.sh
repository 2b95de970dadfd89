#!/usr/bin/env bash
# README's start command: builds if needed, makes the database from src/SLANG.sql when it is
# missing, and starts the program in the folder run/ on the current display.
set -e
cd "$(dirname "$0")"
bash setup.sh
dotnet build src/WindowsApplication22.vbproj -nologo -v q
db="run/c:/program/sb lorbenor/slang/slang.mdb"
if [ ! -f "$db" ]; then
  mkdir -p "$(dirname "$db")"
  sqlite3 "$db" < src/SLANG.sql
fi
cd run
MONO_IOMAP=all exec mono ../src/bin/Debug/net48/WindowsApplication22.exe

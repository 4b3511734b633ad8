#!/usr/bin/env bash
# Builds MOBIL and starts it on Giriş, from run/ (ignored by git), where DATA.mdb is made from
# src/DATA.sql on the first start.
set -e
cd "$(dirname "$0")"
. scripts/session.sh
dotnet build src/MOBIL.vbproj -nologo -v q
mkdir -p run/DATASOFT
[ -f run/DATA.mdb ] || sqlite3 run/DATA.mdb < src/DATA.sql
cd run
exec mono ../src/bin/Debug/net48/MOBIL.exe

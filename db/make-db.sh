#!/bin/sh
# Usage: db/make-db.sh DIR
# (Re)makes DIR/N_SEntryDB.mdb (schema + seed) and DIR/N_SEntryDtDB.mdb (empty S1000), drops a
# NUTSUB115 backup left in DIR, and writes DIR/odbc.ini with absolute paths: use ODBCINI=DIR/odbc.ini.
set -e
[ -n "$1" ] || { echo "usage: $0 DIR" >&2; exit 2; }
src=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$1"
dir=$(cd "$1" && pwd)
rm -f "$dir/N_SEntryDB.mdb" "$dir/N_SEntryDtDB.mdb" "$dir/N_SEntryDtDB_Ver5.3.0.mdb"
cat "$src/N_SEntryDB.sql" "$src/seed.sql" | sqlite3 -bail "$dir/N_SEntryDB.mdb"
sqlite3 -bail "$dir/N_SEntryDtDB.mdb" < "$src/N_SEntryDtDB.sql"
sed "s|^Database = |&$dir/|" "$src/odbc.ini" > "$dir/odbc.ini"

#!/usr/bin/env bash
# Starts the program: MariaDB on 127.0.0.1:3307 with the chosen database (schema loaded when new),
# then the program under Mono. Optional argument MA, DA or SS chooses the company and its database.
set -e
cd "$(dirname "$0")"
case "$1" in
  MA) db=muda_abadi_sentosa ;;
  DA) db=damai_abadi_sentosa ;;
  *) db=obdarel_cv ;;
esac
bash db/start-db.sh "$db"
exe=src/bin/Debug/net48/Evnovel.exe
[ -f "$exe" ] || dotnet build src/Evnovel.vbproj -v q
MONO_IOMAP=all exec mono "$exe" "$@"

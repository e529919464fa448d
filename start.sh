#!/bin/sh
# Starts the program under Mono. The data folder (default ./data, or $IXRORA_DATA) is made
# from db/ when it holds no Dossier.mdb; the program then runs from that folder, where it
# looks for Dossier.mdb.
set -e
ici=$(cd "$(dirname "$0")" && pwd)
data=${IXRORA_DATA:-$ici/data}
exe=$ici/src/bin/Debug/net48/IxroRa.exe
[ -f "$exe" ] || dotnet build "$ici/src/IxroRa.vbproj" -nologo -v q
if [ ! -f "$data/Dossier.mdb" ]; then
    mkdir -p "$data"
    cat "$ici/db/Renvora2017.sql" $(ls "$ici"/db/*.sql | grep -v -e /Renvora2017.sql -e /Dossier.sql) | sqlite3 "$data/Renvora2017.mdb"
    sed "s|@CHEMIN@|$data/Renvora2017.mdb|" "$ici/db/Dossier.sql" | sqlite3 "$data/Dossier.mdb"
fi
PATH=$ici/stubs/calc:$PATH
export PATH
cd "$data"
LANG=fr_FR.UTF-8 MONO_IOMAP=all exec mono "$exe" "$@"

#!/bin/bash
# Creates the school DB and the defaults DB under the data root ($1) from the seed SQL when missing.
D="$1"; S="$(dirname "$0")"
mkdir -p "$D/DB"
[ -f "$D/DB/TuchiData.db" ] || sqlite3 "$D/DB/TuchiData.db" < "$S/school.sql"
[ -f "$D/DB/TuchiDefault.db" ] || sqlite3 "$D/DB/TuchiDefault.db" < "$S/default.sql"

#!/bin/sh
# Creates the four databases the program uses (if absent) and applies db/*.sql, in name order, to each.
# Client command from MARIADB_CLIENT (default: mariadb -uroot). Safe to run again.
set -e
DIR=$(cd "$(dirname "$0")" && pwd)
CLIENT=${MARIADB_CLIENT:-mariadb -uroot}
for DB in LORROZA_FACTORY LORROZA_FACTORY_BOI CSN_FACTORY CSN_FACTORY_BOI; do
  $CLIENT -e "CREATE DATABASE IF NOT EXISTS $DB CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci"
  for F in "$DIR"/*.sql; do
    $CLIENT --default-character-set=utf8mb4 "$DB" < "$F" || { echo "load.sh: $F failed on $DB" >&2; exit 1; }
  done
done
echo "load.sh: loaded $(ls "$DIR"/*.sql | wc -l) files into 4 databases"

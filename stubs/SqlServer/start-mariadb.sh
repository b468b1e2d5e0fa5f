#!/bin/bash
# Starts MariaDB on loopback for the SQL Server replacement: its own data folder, lower_case_table_names=1,
# utf8mb4 with a case-insensitive collation; creates the four databases and loads db/ (db/load.sh) into them.
set -e
here="$(cd "$(dirname "$0")" && pwd)"
. "$here/env.sh"
mkdir -p "$MARIADB_DIR"
opts=(--no-defaults --datadir="$MARIADB_DIR/data" --socket="$MARIADB_SOCKET" --port="$MARIADB_PORT"
      --bind-address=127.0.0.1 --pid-file="$MARIADB_DIR/mariadbd.pid" --log-error="$MARIADB_DIR/error.log"
      --lower-case-table-names=1 --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci
      --sql-mode=NO_ENGINE_SUBSTITUTION --log-bin-trust-function-creators=1
      --user="$(id -un)")
if ! mariadb-admin --socket="$MARIADB_SOCKET" -u"$(id -un)" ping >/dev/null 2>&1; then
  if [ ! -d "$MARIADB_DIR/data/mysql" ]; then
    mariadb-install-db "${opts[@]}" --auth-root-authentication-method=socket >"$MARIADB_DIR/install.log" 2>&1
  fi
  nohup mariadbd "${opts[@]}" >/dev/null 2>&1 &
  for i in $(seq 1 60); do
    mariadb-admin --socket="$MARIADB_SOCKET" -u"$(id -un)" ping >/dev/null 2>&1 && break
    sleep 1
  done
fi
mariadb-admin --socket="$MARIADB_SOCKET" -u"$(id -un)" ping >/dev/null
$MARIADB_CLIENT <<SQL
CREATE DATABASE IF NOT EXISTS LORROZA_FACTORY;
CREATE DATABASE IF NOT EXISTS LORROZA_FACTORY_BOI;
CREATE DATABASE IF NOT EXISTS CSN_FACTORY;
CREATE DATABASE IF NOT EXISTS CSN_FACTORY_BOI;
CREATE USER IF NOT EXISTS '$MARIADB_USER'@'127.0.0.1' IDENTIFIED BY '$MARIADB_PASSWORD';
CREATE USER IF NOT EXISTS '$MARIADB_USER'@'localhost' IDENTIFIED BY '$MARIADB_PASSWORD';
GRANT ALL ON *.* TO '$MARIADB_USER'@'127.0.0.1';
GRANT ALL ON *.* TO '$MARIADB_USER'@'localhost';
SQL
loader="$here/../../db/load.sh"
if [ -f "$loader" ] && [ "${SKIP_DB_LOAD:-}" != 1 ]; then
  MARIADB_CLIENT="$MARIADB_CLIENT" bash "$loader"
else
  echo "db/load.sh not found or skipped: databases left as they are"
fi
echo "MariaDB ready on 127.0.0.1:$MARIADB_PORT (socket $MARIADB_SOCKET)"

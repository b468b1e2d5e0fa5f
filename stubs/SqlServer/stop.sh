#!/bin/bash
# Stops the SQL Server replacement and the MariaDB that start-sqlserver.sh and start-mariadb.sh started.
here="$(cd "$(dirname "$0")" && pwd)"
. "$here/env.sh"
run="$(dirname "$MARIADB_DIR")"
if [ -f "$run/sqlserver.pid" ]; then
  pid="$(cat "$run/sqlserver.pid")"
  kill "$pid" 2>/dev/null
  for i in $(seq 1 20); do kill -0 "$pid" 2>/dev/null || break; sleep 0.25; done
  rm -f "$run/sqlserver.pid"
fi
if [ -f "$MARIADB_DIR/mariadbd.pid" ]; then kill "$(cat "$MARIADB_DIR/mariadbd.pid")" 2>/dev/null; fi
for i in $(seq 1 30); do [ -f "$MARIADB_DIR/mariadbd.pid" ] || break; sleep 0.5; done
echo stopped

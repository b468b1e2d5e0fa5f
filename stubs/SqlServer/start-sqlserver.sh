#!/bin/bash
# Starts the SQL Server replacement (TDS on 127.0.0.1:$SQLSERVER_PORT, MariaDB behind it) in the background
# and waits until the port answers. Builds it first (dotnet build -c Release). Log: $MARIADB_DIR/../sqlserver.log
set -e
here="$(cd "$(dirname "$0")" && pwd)"
. "$here/env.sh"
run="$(dirname "$MARIADB_DIR")"
mkdir -p "$run"
if (echo > /dev/tcp/127.0.0.1/$SQLSERVER_PORT) 2>/dev/null; then echo "port $SQLSERVER_PORT already answers"; exit 0; fi
dll="$here/bin/Release/net10.0/SqlServer.dll"
dotnet build -c Release "$here/SqlServer.vbproj" >"$run/sqlserver-build.log" 2>&1 || { cat "$run/sqlserver-build.log" >&2; exit 1; }
nohup dotnet "$dll" >"$run/sqlserver.log" 2>&1 &
echo $! >"$run/sqlserver.pid"
for i in $(seq 1 60); do
  if (echo > /dev/tcp/127.0.0.1/$SQLSERVER_PORT) 2>/dev/null; then echo "SQL Server replacement on 127.0.0.1:$SQLSERVER_PORT"; exit 0; fi
  sleep 0.5
done
echo "SQL Server replacement did not start; see $run/sqlserver.log" >&2
exit 1

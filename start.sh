#!/bin/bash
# Starts the program with what it needs: MariaDB, the SQL Server replacement, then FenvoRix under
# Mono (under Xvfb when there is no display). Log in as admin / admin.
set -e
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build src/FenvoRix.vbproj -v q -nologo
bash stubs/SqlServer/start-mariadb.sh
bash stubs/SqlServer/start-sqlserver.sh
cd src/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then exec mono FenvoRix.exe; else exec xvfb-run -a mono FenvoRix.exe; fi

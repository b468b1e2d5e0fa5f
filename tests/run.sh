#!/bin/bash
# Builds everything, starts MariaDB and the SQL Server replacement when they are not running,
# and runs every test project under Mono (with Xvfb for the forms). Ends with "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build FenvoRix.slnx -c Debug -v q -nologo || exit 1
bash stubs/SqlServer/start-mariadb.sh || exit 1
bash stubs/SqlServer/start-sqlserver.sh || exit 1
RUNNER=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472)/xunit.console.exe
passed=0; failed=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  out=$(timeout 600 xvfb-run -a mono "$RUNNER" "$dll" -noshadow -parallel none 2>&1); rc=$?
  if [ $rc -eq 124 ]; then
    echo "$out"; echo "$dll: no end after 600 s; run again once"
    out=$(timeout 600 xvfb-run -a mono "$RUNNER" "$dll" -noshadow -parallel none 2>&1)
  fi
  echo "$out"
  line=$(echo "$out" | grep -E '^\s+[^ ]+\s+Total: ' | tail -1)
  t=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); f=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
  e=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
  if [ -z "$line" ]; then failed=$((failed+1)); continue; fi
  passed=$((passed+t-f)); failed=$((failed+f+e))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] && [ "$passed" -gt 0 ]

#!/usr/bin/env bash
# Builds every project of the solution, then runs every test assembly (tests/*/) under Mono
# with the xunit console runner, inside xvfb-run (WinForms needs a display). Starts the SQL Server
# stand-in (stubs/SqlServer) on 127.0.0.1 for the tests that need it, unless one already answers.
# Prints the totals as a last line "N passed, N failed"; exits non-zero on any failure.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
export PELTALIN_SQL_SERVER="${PELTALIN_SQL_SERVER:-127.0.0.1,1433}"
export PELTALIN_SQL_LOGIN="${PELTALIN_SQL_LOGIN:-sa}"
export PELTALIN_SQL_PASSWORD="${PELTALIN_SQL_PASSWORD:-StandIn-Test-1}"
dotnet build PELTALIN.slnx -nologo -v q -clp:ErrorsOnly || { echo "0 passed, 1 failed"; exit 1; }
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
standin=""
port="${PELTALIN_SQL_SERVER##*,}"
if ! (exec 3<>/dev/tcp/127.0.0.1/"$port") 2>/dev/null; then
  data=$(mktemp -d)
  mono stubs/SqlServer/bin/Debug/net48/SqlServerStandIn.exe --port "$port" --data "$data" \
    --admin-login "$PELTALIN_SQL_LOGIN" --admin-password "$PELTALIN_SQL_PASSWORD" > "$data/standin.log" 2>&1 &
  standin=$!
  for i in $(seq 1 50); do (exec 3<>/dev/tcp/127.0.0.1/"$port") 2>/dev/null && break; sleep 0.2; done
fi
mkdir -p test-results
passed=0; failed=0; rc=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  name=$(basename "$dll" .dll)
  rm -f "test-results/$name.xml"
  timeout 1800 xvfb-run -a mono "$runner" "$dll" -noshadow -xml "test-results/$name.xml" || rc=1
  [ -f "test-results/$name.xml" ] || { echo "$name: no results (crashed or timed out)"; failed=$((failed + 1)); continue; }
  t=$(grep -o 'total="[0-9]*"' "test-results/$name.xml" | head -1 | grep -o '[0-9]*')
  f=$(grep -o 'failed="[0-9]*"' "test-results/$name.xml" | head -1 | grep -o '[0-9]*')
  e=$(grep -o 'errors="[0-9]*"' "test-results/$name.xml" | head -1 | grep -o '[0-9]*')
  s=$(grep -o 'skipped="[0-9]*"' "test-results/$name.xml" | head -1 | grep -o '[0-9]*')
  passed=$((passed + ${t:-0} - ${f:-0} - ${s:-0})); failed=$((failed + ${f:-0} + ${e:-0}))
done
[ -n "$standin" ] && kill "$standin" 2>/dev/null
[ "$failed" -gt 0 ] && rc=1
echo "$passed passed, $failed failed"
exit $rc

#!/usr/bin/env bash
# Installs what is missing, builds everything, starts the database and runs all tests.
set -uo pipefail
cd "$(dirname "$0")/.."
bash scripts/install.sh || exit 1
bash scripts/build.sh || exit 1
bash scripts/db.sh || exit 1
source scripts/env.sh
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
passed=0; failed=0; rc=0
for t in GARLEVEL VELROREN; do
  dir=tests/$t.Tests/bin/Debug/net48
  out=$(cd "$dir" && xvfb-run -a mono "$runner" "$t.Tests.dll" -noshadow -parallel none 2>&1); r=$?
  echo "$out"
  line=$(echo "$out" | grep -E "Total: [0-9]+" | tail -1)
  [ -n "$line" ] || { rc=1; failed=$((failed+1)); continue; }
  total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); err=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
  f=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/'); s=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
  passed=$((passed+total-err-f-s)); failed=$((failed+err+f))
  [ $r -eq 0 ] || rc=1
done
echo "$passed passed, $failed failed"
[ $failed -eq 0 ] && [ $rc -eq 0 ]

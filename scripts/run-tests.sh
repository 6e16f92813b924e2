#!/usr/bin/env bash
# Runs the built test projects under Xvfb on a fresh copy of the run folder, then prints "N passed, N failed".
#   bash scripts/run-tests.sh [GARLEVEL|VELROREN] [xunit.console options, e.g. -class GARLEVEL.Tests.MainWindowTests]
set -uo pipefail
cd "$(dirname "$0")/.."
source scripts/env.sh
projects="GARLEVEL VELROREN"
case "${1:-}" in GARLEVEL|VELROREN) projects=$1; shift ;; esac
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
run=$(mktemp -d /tmp/testrun.XXXXXX)/run  # not under a hidden folder: the folder dialog does not list those
cp -r run "$run"; mkdir -p "$run/Temp"; WINREG_FILE=$run/../winreg.ini; winreg "$run"  # its own registry file
passed=0; failed=0; rc=0
for t in $projects; do
  (cd "tests/$t.Tests/bin/Debug/net48" && xvfb-run -a mono "$runner" "$t.Tests.dll" -noshadow -parallel none "$@" 2>&1) | tee "$run/../$t.log"
  r=${PIPESTATUS[0]}
  line=$(grep -E "Total: [0-9]+" "$run/../$t.log" | tail -1)
  [ -n "$line" ] || { rc=1; failed=$((failed+1)); continue; }
  n() { echo "$line" | sed -E "s/.*$1: ([0-9]+).*/\1/"; }
  passed=$((passed+$(n Total)-$(n Errors)-$(n Failed)-$(n Skipped))); failed=$((failed+$(n Errors)+$(n Failed)))
  [ $r -eq 0 ] || rc=1
done
rm -rf "$(dirname "$run")"
echo "$passed passed, $failed failed"
[ $failed -eq 0 ] && [ $rc -eq 0 ]

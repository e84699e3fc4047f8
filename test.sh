#!/usr/bin/env bash
# Builds every part and runs all tests under Mono; ends with one line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
bash scripts/setup.sh || exit 1
dotnet build Enterprise.slnx -clp:"NoSummary;ErrorsOnly" -v q || exit 1
runner_dir=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)
export MONO_IOMAP=all MONO_REGISTRY_PATH="$PWD/002_PA/registry"
bash scripts/machine-guid.sh "$MONO_REGISTRY_PATH"
passed=0; failed=0; status=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  # The runner sits beside the tests, so the program's folders (fn_folder) are made in the test output. The tests run
  # in the runner's own domain: unloading a second one finalizes what the tests left open under a time limit, and a
  # finalizer that failed there ended the runner before its summary.
  cp -n "$runner_dir"/* "$(dirname "$dll")"/
  out=$(xvfb-run -a -s "-screen 0 1280x1024x24" mono "$(dirname "$dll")/xunit.console.exe" "$dll" -noshadow -noappdomain 2>&1); rc=$?
  echo "$out"
  line=$(echo "$out" | grep -E "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+" | tail -1)
  total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); errors=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
  fail=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/'); skip=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
  if [ -z "$line" ]; then failed=$((failed + 1)); status=1; continue; fi
  passed=$((passed + total - fail - skip)); failed=$((failed + fail + errors))
  [ $rc -eq 0 ] || status=1
done
echo "$passed passed, $failed failed"
[ $failed -eq 0 ] && [ $passed -gt 0 ] && [ $status -eq 0 ]

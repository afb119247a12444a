#!/usr/bin/env bash
# Builds the program and its tests, runs them under Xvfb with NUnit's console runner, prints "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
# The program is made for the Indian culture (day-first dates); Mono takes it from LANG.
export MONO_IOMAP=all LANG=en_IN.UTF-8
dotnet build tests/EGramsevakPro.Tests.vbproj -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
runner=$(ls ~/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe)
out=$(mktemp)
# Mono has been seen to abort the process now and then, inside native code (free() of an invalid
# pointer in SQLite's sqlite3_close_v2 or in libgdiplus's GdipDeleteFont), and its crash reporter
# can then hang. Such a run is killed, with its X server, and the tests are run once more.
for attempt in 1 2 3; do
  timeout -k 10 1500 xvfb-run -a mono "$runner" tests/bin/Debug/net48/EGramsevakPro.Tests.dll --noresult --workers=1 --inprocess "$@" >"$out" 2>&1 &
  run=$!
  tail -f --pid=$run "$out" &
  while kill -0 $run 2>/dev/null; do
    grep -q "Native Crash Reporting" "$out" && { sleep 5; kill -KILL -- -$run; }
    sleep 2
  done
  wait $run; kill -KILL -- -$run 2>/dev/null; sleep 1
  line=$(grep -m1 "Test Count:" "$out")
  [ -n "$line" ] && break
  echo "The test run ended before its summary (attempt $attempt)."
done
passed=$(sed -E 's/.*Passed: ([0-9]+).*/\1/' <<<"$line"); failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line")
echo "${passed:-0} passed, ${failed:-1} failed"
[ -n "$line" ] && [ "${failed:-1}" = 0 ] && [ "${passed:-0}" -gt 0 ]

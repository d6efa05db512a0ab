#!/usr/bin/env bash
# Builds the program and its tests, then runs each test in a process of its own, with its own
# settings store, under Mono and Xvfb beside the content server stand-in (stubs/serve.sh).
# Prints a failing test's output. The runner's summary decides: Mono's tray icon may crash the
# process as it exits.
set -eu
cd "$(dirname "$0")/.."
if [ "${1:-}" != --each ]; then
  dotnet build tests/GalleRix.Tests.vbproj -nologo -v q
  exec bash stubs/serve.sh xvfb-run -a bash tests/run.sh --each
fi
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
log=$(mktemp)
passed=0 failed=0
for test in $(grep -h -A1 '<Fact>' tests/*.vb | sed -n 's/^ *Sub \([A-Za-z0-9_]*\)().*/\1/p'); do
  XDG_DATA_HOME=$(mktemp -d) mono "$runner" tests/bin/Debug/net48/GalleRix.Tests.dll -noappdomain -method "*.$test" >"$log" 2>&1 || true
  if grep -q 'Total: 1, Errors: 0, Failed: 0, Skipped: 0' "$log"; then
    passed=$((passed + 1)); echo "PASS $test"
  else
    failed=$((failed + 1)); echo "FAIL $test"; grep -v '^ALSA' "$log"
  fi
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]

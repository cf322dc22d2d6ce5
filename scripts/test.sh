#!/usr/bin/env bash
# Builds src/ and tests/, starts the services the tests use, and runs the tests under Mono in Xvfb.
# The last line it prints is 'N passed, N failed'.
set -u
cd "$(dirname "$0")/.."
scripts/services.sh || exit 1
dotnet build tests/DorsaVel.Tests.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
mkdir -p .run/eventlog
log=.run/test.log
XDG_DATA_HOME=$PWD/.run/testdata XDG_CONFIG_HOME=$PWD/.run/testdata MONO_IOMAP=all MONO_EVENTLOG_TYPE=local:$PWD/.run/eventlog setsid xvfb-run -a -s "-screen 0 1280x1024x24" \
    mono "$runner" tests/bin/Debug/net48/DorsaVel.Tests.dll -parallel none -noshadow -diagnostics "$@" >"$log" 2>&1 &
pid=$!
tail -n +1 -f --pid=$pid "$log" &
# Mono can hang for good unloading the tests' app domain after the last test has finished; the runner
# gets a minute for that and is then stopped, its results counted from what it printed.
until ! kill -0 $pid 2>/dev/null || grep -q "^  Finished: " "$log"; do sleep 1; done
for _ in $(seq 60); do kill -0 $pid 2>/dev/null || break; sleep 1; done
kill -0 $pid 2>/dev/null && echo "The runner did not exit after the last test and was stopped."
kill -- -$pid 2>/dev/null
wait
read -r total errors failed skipped <<<"$(grep -oE "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$log" | tail -1 | tr -cs '0-9' ' ')"
if [ -z "$total" ] && grep -q "^  Finished: " "$log"; then
    total=$(grep -oE "found [0-9]+ of" "$log" | tr -cd '0-9')
    errors=0 failed=$(grep -c "\[FAIL\]$" "$log") skipped=$(grep -c "\[SKIP\]$" "$log")
fi
[ -n "$total" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"
[ "$failed" = 0 ] && [ "$errors" = 0 ] && [ "$total" -gt 0 ]

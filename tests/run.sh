#!/usr/bin/env bash
# Builds everything (the program, the stand-ins in stubs/, the tests) and runs all tests under Xvfb with Mono.
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build stubs/SqlServer/SqlServer.vbproj -c Release -v q -nologo
dotnet build stubs/EInvoice/EInvoice.vbproj -c Release -v q -nologo
dotnet build tests/SelnoNix.Tests.vbproj -c Release -v q -nologo
# The print tests print to the PDF queue and read what it writes.
bash .ci/printer.sh
# The runner is copied beside the tests, so that the program's start folder (Application.StartupPath) is the one
# that holds the template database and the files the program writes.
BIN=tests/bin/Release/net48
cp -r ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/. "$BIN"/
export MONO_IOMAP=all
OUT=$(mktemp)
PASSED=0 FAILED=0 SKIPPED=0 RC=0
# Runs the runner with the given arguments. Mono's libgdiplus now and then corrupts its heap and aborts the whole
# process (a native crash, after which Mono hangs): when the runner ends without its summary, it is run again, up to twice.
run_tests() {
  local try rc
  for try in 1 2 3; do
    # A stand-in left by an interrupted run would hold the port the tests' stand-in needs.
    pkill -f "SqlServer.dll --port 1433 --data /tmp/selnonix-tests-"
    : > "$OUT"
    ( while sleep 5; do grep -q "Native Crash Reporting" "$OUT" && { sleep 5; pkill -9 -f "^mono $BIN/xunit.console.exe"; break; }; done ) &
    WATCH=$!
    timeout -k 10 900 xvfb-run -a -s "-screen 0 1600x1000x24" mono "$BIN/xunit.console.exe" "$BIN/SelnoNix.Tests.dll" -noshadow -parallel none -appdomains denied "$@" 2>&1 | tee "$OUT"
    rc=${PIPESTATUS[0]}
    kill $WATCH 2>/dev/null
    grep -q "TEST EXECUTION SUMMARY" "$OUT" && break
    echo "The test runner stopped without a summary (exit $rc); running the tests again."
  done
  local total=$(grep -oE "Total: [0-9]+" "$OUT" | tail -1 | grep -oE "[0-9]+")
  local failed=$(grep -oE "Failed: [0-9]+" "$OUT" | tail -1 | grep -oE "[0-9]+")
  local skipped=$(grep -oE "Skipped: [0-9]+" "$OUT" | tail -1 | grep -oE "[0-9]+")
  PASSED=$(( PASSED + ${total:-0} - ${failed:-0} - ${skipped:-0} ))
  FAILED=$(( FAILED + ${failed:-0} )) SKIPPED=$(( SKIPPED + ${skipped:-0} ))
  [ "$rc" = 0 ] || RC=$rc
}
set +e
if [ $# -gt 0 ]; then
  run_tests "$@"
else
  # Each test class has a runner of its own: Mono slows down as one process drives many forms (the same tests take
  # about twice as long at the end of one long run), and a native crash costs a rerun of one class only.
  for CLASS in $(grep -l "<Fact>\|<Theory>" tests/*.vb | xargs -n1 basename | sed 's/\.vb$//'); do
    run_tests -class "SelnoNix.Tests.$CLASS"
  done
fi
set -e
# The closing line in the plain form: "N passed, N failed".
echo "$PASSED passed, $FAILED failed, $SKIPPED skipped"
rm -f "$OUT"
exit $RC

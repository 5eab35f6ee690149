#!/usr/bin/env bash
# Builds everything that compiles and runs all tests; needs a display (xvfb-run -a bash tests/run.sh).
set -uo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
# The print tests print: CUPS with a cups-pdf queue as this machine's default printer (as root).
if ! lpstat -d 2>/dev/null | grep -q "system default destination:"; then
  service cups start >/dev/null 2>&1 || (cupsd >/dev/null 2>&1)
  for _ in $(seq 1 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
  lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_noopt.ppd && lpadmin -d PDF
fi
passed=0; failed=0; rc=0
for t in ManageDBbelroZo.Tests belroZo.Tests; do
  dotnet build "tests/$t/$t.vbproj" -nologo -v q || { rc=1; continue; }
  out=$(cd "tests/$t/bin/Debug" && timeout 1500 mono xunit.console.exe "$t.dll" 2>&1) || rc=1
  echo "$out"
  sum=$(echo "$out" | grep -oE "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" | tail -1)
  [ -n "$sum" ] || { rc=1; continue; }
  read -r total errors fails skipped < <(echo "$sum" | grep -oE "[0-9]+" | tr '\n' ' ')
  passed=$((passed + total - errors - fails - skipped)); failed=$((failed + errors + fails))
done
echo "$passed passed, $failed failed"
[ "$failed" = 0 ] || rc=1
exit $rc

#!/usr/bin/env bash
# Builds every part, the stand-in and the tests, then runs the tests under Mono and Xvfb.
# Prints the totals as "N passed, N failed"; exits non-zero when a test fails.
set -euo pipefail
cd "$(dirname "$0")"
# A printer for the parts that print or preview (cups-pdf), where cupsd is installed.
if command -v cupsd >/dev/null && command -v lpadmin >/dev/null; then
  pgrep -x cupsd >/dev/null || cupsd
  sleep 1
  lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null || true
  lpadmin -d PDF 2>/dev/null || true
fi
dotnet build dbi.sln -nologo -v:q "$@"
# The runner is copied into the build output, so that the data the parts read beside the program
# (Application.StartupPath) goes there and not into the package cache.
mkdir -p tests/bin/runner
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.* tests/bin/runner/
runner=tests/bin/runner/xunit.console.exe
set +e
MONO_IOMAP=all timeout 1500 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/bin/Debug/net48/Tests.dll -noshadow -parallel none | tee /tmp/xunit.out
rc=${PIPESTATUS[0]}
set -e
total=$(grep -oE 'Total: [0-9]+' /tmp/xunit.out | tail -1 | grep -oE '[0-9]+')
failed=$(grep -oE 'Failed: [0-9]+' /tmp/xunit.out | tail -1 | grep -oE '[0-9]+')
errors=$(grep -oE 'Errors: [0-9]+' /tmp/xunit.out | tail -1 | grep -oE '[0-9]+')
echo "$(( ${total:-0} - ${failed:-0} )) passed, $(( ${failed:-0} + ${errors:-0} )) failed"
exit $rc

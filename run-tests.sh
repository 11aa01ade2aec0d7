#!/usr/bin/env bash
# Builds every project and runs all tests. TouchFNB keeps its connection, settings and open screens in
# shared state, so each of its test classes runs in a test host of its own.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
rc=0
dotnet build TouchPOS.slnx || exit 1
xvfb-run -a -s "-noreset -screen 0 1280x1024x24" dotnet test TouchPOS.slnx --no-build --blame-hang-timeout 5m --filter "FullyQualifiedName!~TouchFNB.Tests" || rc=1
for c in $(grep -ho '^Public Class [A-Za-z]*Tests\b' TouchFNB/tests/*.vb | awk '{print $3}' | sort -u); do
  # A test host that crashed under Mono (not a failed test) runs its class once more.
  for try in 1 2; do
    xvfb-run -a -s "-noreset -screen 0 1280x1024x24" dotnet test TouchFNB/tests/TouchFNB.Tests.vbproj --no-build --blame-hang-timeout 5m --filter "FullyQualifiedName~TouchFNB.Tests.$c" 2>&1 | tee /tmp/touchpos-class.log
    [ "${PIPESTATUS[0]}" -eq 0 ] && break
    if [ "$try" -eq 2 ] || ! grep -q "Test Run Aborted" /tmp/touchpos-class.log; then rc=1; break; fi
  done
done
exit $rc

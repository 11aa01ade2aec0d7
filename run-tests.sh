#!/usr/bin/env bash
# Builds every project and runs all tests. TouchFNB keeps its connection, settings and open screens in
# shared state, so each of its test classes runs in a test host of its own.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
rc=0
dotnet build TouchPOS.slnx || exit 1
xvfb-run -a dotnet test TouchPOS.slnx --no-build --blame-hang-timeout 5m --filter "FullyQualifiedName!~TouchFNB.Tests" || rc=1
for c in $(grep -ho '^Public Class [A-Za-z]*Tests\b' 003_TouchFNB/tests/*.vb | awk '{print $3}' | sort -u); do
  xvfb-run -a dotnet test 003_TouchFNB/tests/TouchFNB.Tests.vbproj --no-build --blame-hang-timeout 5m --filter "FullyQualifiedName~TouchFNB.Tests.$c" || rc=1
done
exit $rc

#!/usr/bin/env bash
# Builds RenbeTro, its stand-ins and its tests, and runs the tests under Mono in a virtual X display (Xvfb).
# The display does not reset when its last client leaves: a program that connects during a reset is refused.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/RenbeTro.Tests -c Release -nologo -v quiet || exit 1
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
log=$(mktemp)
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/RenbeTro.Tests/bin/Release/net48/RenbeTro.Tests.exe -noshadow -noappdomain | tee "$log"
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/tests: \1 \2 \3 \4/p' "$log" |
  awk '{ print "tests: " $2 - $3 - $4 - $5 " passed, " $3 + $4 " failed, " $5 " skipped" }'
rm -f "$log"
exit "$status"

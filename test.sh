#!/usr/bin/env bash
# Builds LP and its tests, runs them under Mono and Xvfb, and prints "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
./setup.sh || exit 1
dotnet build 002_LP/tests/LP.Tests.vbproj -c Release -o build/tests -nologo -v q || exit 1
runner="$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
cd build/tests
MONO_IOMAP=all xvfb-run -a mono "$runner" LP.Tests.dll "$@" 2>&1 | tee xunit.log
status=${PIPESTATUS[0]}
summary=$(grep -E 'Total: [0-9]+' xunit.log | tail -n 1)
total=$(echo "$summary" | sed -E 's/.*Total: ([0-9]+).*/\1/')
failed=$(echo "$summary" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
errors=$(echo "$summary" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
skipped=$(echo "$summary" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
if [ -z "$summary" ]; then total=0; failed=1; errors=0; skipped=0; fi
failed=$((failed + errors))
echo "$((total - failed - skipped)) passed, $failed failed"
[ "$status" -eq 0 ] && [ "$failed" -eq 0 ] && [ "$total" -gt 0 ]

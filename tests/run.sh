#!/usr/bin/env bash
# Builds the program and its tests, runs them under Mono with a virtual display and ends with
# the plain line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/MegaKenoPlus.Tests.vbproj -nologo -v quiet || exit 1
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
FONTCONFIG_FILE=$PWD/fonts.conf MONO_IOMAP=all xvfb-run -a mono "$runner" tests/bin/Debug/net48/MegaKenoPlus.Tests.dll -noshadow "$@" | tee /tmp/xunit-summary.txt
line=$(grep -E "Total: [0-9]+" /tmp/xunit-summary.txt | tail -1)
[ -n "$line" ] || { echo "0 passed, 1 failed"; exit 1; }
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line")
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
echo "$((total - failed - errors - skipped)) passed, $((failed + errors)) failed"
[ "$((failed + errors))" -eq 0 ] && [ "$total" -gt 0 ]

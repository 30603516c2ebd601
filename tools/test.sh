#!/usr/bin/env bash
# The test command: builds everything, starts the services the tests need, runs the tests under Mono.
# Prints the runner's summary and a closing line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
bash tools/build.sh || { echo "0 passed, 1 failed"; exit 1; }
bash tools/services.sh start || { echo "0 passed, 1 failed"; exit 1; }
bash tools/db.sh reset || { echo "0 passed, 1 failed"; exit 1; }   # the tests start from a fresh database
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
export MONO_IOMAP=all DISPLAY="${DISPLAY:-:99}"
log=$(mktemp)
timeout 1800 mono "$runner" tests/RalriTec.Tests/bin/RalriTec.Tests.dll -parallel none 2>&1 | tee "$log"
line=$(grep -E 'Total: [0-9]+' "$log" | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line"); errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line"); skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
if [ -z "$line" ]; then echo "0 passed, 1 failed"; exit 1; fi
passed=$((total - failed - errors - skipped)); bad=$((failed + errors))
echo "$passed passed, $bad failed"
[ "$bad" -eq 0 ]

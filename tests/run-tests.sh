#!/usr/bin/env bash
# Builds the tests and runs them with xunit's console runner under Mono and Xvfb.
# Ends by printing one line: "N passed, N failed". Exits non-zero when a test fails or none ran.
set -uo pipefail
cd "$(dirname "$0")/.."
export LANG=it_IT.UTF-8 MONO_IOMAP=all

dotnet build tests/CU2026.Tests.vbproj -nologo -v q || { echo "0 passed, 0 failed"; exit 1; }

RUNNER="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
LOG="$(mktemp)"
xvfb-run -a mono "$RUNNER" tests/bin/Debug/net48/CU2026.Tests.dll -noshadow 2>&1 | tee "$LOG"

TOTALI="$(grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' "$LOG" | tail -1)"
rm -f "$LOG"
read -r TOTAL ERRORS FAILED SKIPPED < <(echo "$TOTALI" | grep -oE '[0-9]+' | tr '\n' ' ')
PASSED=$(( ${TOTAL:-0} - ${ERRORS:-0} - ${FAILED:-0} - ${SKIPPED:-0} ))
FAILED=$(( ${FAILED:-0} + ${ERRORS:-0} ))
echo "$PASSED passed, $FAILED failed"
[ -n "$TOTALI" ] && [ "$FAILED" -eq 0 ] && [ "$PASSED" -gt 0 ]

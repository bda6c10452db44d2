#!/bin/bash
# Builds the program, its stand-ins and the tests, runs every test under Mono inside Xvfb,
# and prints the closing line "N passed, N failed".
cd "$(dirname "$0")/.." || exit 1
dotnet build tests/Tests.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
NUGET=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
RUNNER="$NUGET/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
OUT=$(mktemp)
FONTCONFIG_FILE="$PWD/stubs/fonts.conf" timeout 1800 xvfb-run -a -s "-screen 0 1600x1000x24" mono "$RUNNER" tests/bin/Debug/net48/PRJTsutiSakusei.Tests.dll -parallel none -noshadow 2>&1 | tee "$OUT"
LINE=$(grep -E "Total: [0-9]+" "$OUT" | tail -1)
TOTAL=$(echo "$LINE" | sed -E 's/.*Total: ([0-9]+).*/\1/')
ERRS=$(echo "$LINE" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
FAILED=$(echo "$LINE" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
SKIPPED=$(echo "$LINE" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
rm -f "$OUT"
[ -n "$LINE" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((TOTAL - FAILED - ERRS - SKIPPED)) passed, $((FAILED + ERRS)) failed"
[ "$((FAILED + ERRS))" -eq 0 ] && [ "$TOTAL" -gt 0 ]

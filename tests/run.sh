#!/usr/bin/env bash
# Builds the program and its tests, runs them under mono with the xunit console runner, and ends
# with the line "N passed, N failed". The forms need an X display: without DISPLAY it starts Xvfb.
set -uo pipefail
cd "$(dirname "$0")/.."
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1600x1200x24 >/dev/null 2>&1 &
  xvfb=$!
  trap 'kill $xvfb 2>/dev/null || true' EXIT
  export DISPLAY=:97
  sleep 2
fi
out=tests/Spurgear332.Tests/bin/Debug/net48
# Each run starts from the shipped data files: what an earlier run wrote beside the tests goes.
rm -rf "$out/System" "$out/User"
dotnet build tests/Spurgear332.Tests/Spurgear332.Tests.vbproj -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
log=$(mktemp)
( cd "$out" && MONO_IOMAP=all mono xunit.console.exe Spurgear332.Tests.dll -parallel none -noshadow -noappdomain "$@" ) 2>&1 | tee "$log"
summary=$(grep -E "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$log" | tail -1)
if [ -z "$summary" ]; then echo "0 passed, 1 failed"; exit 1; fi
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$summary")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary")
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$summary")
failed=$((failed + errors))
passed=$((total - failed - skipped))
echo "$passed passed, $failed failed, $skipped skipped"
[ "$failed" -eq 0 ] && [ "$total" -gt 0 ]

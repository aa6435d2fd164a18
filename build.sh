#!/usr/bin/env bash
# Builds the program, the controller stand-in and the tests, then runs the tests under Mono and Xvfb.
set -uo pipefail
cd "$(dirname "$0")"
dotnet build tests/Tests.vbproj -nologo -v quiet || exit 1
export MONO_IOMAP=all
out=$(mktemp)
xvfb-run -a mono tests/bin/Debug/net48/runner/xunit.console.exe tests/bin/Debug/net48/Tests.dll -parallel none "$@" 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/\1 \2 \3 \4/p' "$out" | tail -1 |
  while read -r total errors failed skipped; do
    echo "$((total - errors - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
  done
rm -f "$out"
exit "$rc"

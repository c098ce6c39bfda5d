#!/usr/bin/env bash
# Builds everything and runs all tests (under a virtual X display); ends with "N passed, N failed".
set -o pipefail
cd "$(dirname "$0")"
log=$(mktemp)
timeout 1800 xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test tests/CALRENORSCApp.Tests/CALRENORSCApp.Tests.vbproj "$@" 2>&1 | tee "$log"
rc=${PIPESTATUS[0]}
passed=$(grep -E '^(Passed|Failed)! +- ' "$log" | sed -E 's/.*Passed: +([0-9]+).*/\1/' | awk '{s+=$1} END {print s+0}')
failed=$(grep -E '^(Passed|Failed)! +- ' "$log" | sed -E 's/.*Failed: +([0-9]+), Passed.*/\1/' | awk '{s+=$1} END {print s+0}')
rm -f "$log"
if [ "$rc" -ne 0 ] && [ "$failed" -eq 0 ]; then failed=1; fi
echo "$passed passed, $failed failed"
exit $rc

#!/bin/bash
# Builds the program and runs all tests under the current DISPLAY, with the servers and stand-ins.
set -e
cd "$(dirname "$0")"
dotnet build tests/StampGrab3.Tests.vbproj -nologo -v q
rm -rf run/test
mkdir -p 'run/test/app/C:\stampinup'
cp src/Resources/default.png 'run/test/app/C:\stampinup\default.png'
source ./servers.sh run/test
export STAMPGRAB_WORK="$WORK"
set -o pipefail
dotnet test tests/StampGrab3.Tests.vbproj --no-build -nologo "$@" 2>&1 | tee "$WORK/result.txt"
# dotnet test exits 0 when the test host dies, so the summary decides.
summary=$(grep -E "^(Passed|Failed)! " "$WORK/result.txt" | tail -1)
failed=$(echo "$summary" | sed -E 's/.*Failed: *([0-9]+).*/\1/')
passed=$(echo "$summary" | sed -E 's/.*Passed: *([0-9]+).*/\1/')
echo "${passed:-0} passed, ${failed:-0} failed"
! grep -q "Test Run Aborted" "$WORK/result.txt" && [ "${failed:-1}" = 0 ] && [ "${passed:-0}" -gt 0 ]

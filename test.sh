#!/bin/bash
# Builds the program and runs all tests under the current DISPLAY, with the servers and stand-ins.
set -e
cd "$(dirname "$0")"
dotnet build tests/StampGrab3.Tests.vbproj -nologo -v q
rm -rf run/test
mkdir -p 'run/test/app'
cp src/Resources/default.png 'run/test/app/C:\stampinup\default.png'
source ./servers.sh run/test
export STAMPGRAB_WORK="$WORK"
dotnet test tests/StampGrab3.Tests.vbproj --no-build -nologo "$@"

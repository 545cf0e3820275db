#!/bin/bash
# Builds the program and starts it under the current DISPLAY, in the working folder run/, with the
# servers and stand-ins it talks to.
set -e
cd "$(dirname "$0")"
dotnet build src/StampGrab3.vbproj -nologo -v q
mkdir -p 'run/C:\stampinup'
source ./servers.sh run
cd run
[ -f 'C:\stampinup\default.png' ] || cp ../src/Resources/default.png 'C:\stampinup\default.png'
mono ../src/bin/Debug/net48/StampGrab3.exe

#!/bin/bash
# Builds the program and starts it under Mono (under xvfb-run where there is no display).
set -e
cd "$(dirname "$0")"
dotnet build src/zenvatro.vbproj -nologo -v q -clp:ErrorsOnly
export MONO_IOMAP=all
cd src/bin/Debug/net48
if [ -z "$DISPLAY" ]; then exec xvfb-run -a -s "-screen 0 1920x1200x24" mono zenvatro.exe; else exec mono zenvatro.exe; fi

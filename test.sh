#!/bin/sh
# Builds every part and runs all tests (xunit console runner under Mono, on a virtual display when there is none).
set -e
cd "$(dirname "$0")"
dotnet build MireVanSuite.sln -c Release
cd tests/bin/Release/net48
if [ -n "$DISPLAY" ]; then RUN=""; else RUN="xvfb-run -a"; fi
LANG=en_US.UTF-8 MONO_IOMAP=all PATH="$OLDPWD/stubs:$PATH" timeout 1200 $RUN mono xunit.console.exe Tests.dll -parallel none

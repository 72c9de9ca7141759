#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono on a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
npm install --prefix stubs --no-audit --no-fund --silent
dotnet build tests -nologo -v q
cd tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a mono xunit.console.exe GW2Calc.Tests.dll -noshadow -parallel none

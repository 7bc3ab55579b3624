#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests on a virtual screen.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/libraryVB.Tests.vbproj -nologo -v q
xvfb-run -a mono tests/bin/Debug/net48/libraryVB.Tests.exe

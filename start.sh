#!/usr/bin/env bash
# Builds the program and starts it at its login screen.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/libraryVB.vbproj -nologo -v q
mono src/bin/Debug/net48/libraryVB.exe

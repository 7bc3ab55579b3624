#!/usr/bin/env bash
# Builds the program, starts the SQL Server stand-in on its database (a new one on the first run,
# the same one afterwards), then starts the program at its login screen.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/libraryVB.vbproj -nologo -v q
. stubs/SqlServer/start.sh src/bin/Debug/net48/ProjectLibrary.db
trap 'kill $server' EXIT
mono src/bin/Debug/net48/libraryVB.exe

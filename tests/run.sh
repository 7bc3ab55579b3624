#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, starts the SQL Server stand-in on a fresh
# database, then runs the tests on a virtual screen.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/libraryVB.Tests.vbproj -nologo -v q
data=$(mktemp -d)
. stubs/SqlServer/start.sh "$data/ProjectLibrary.db"
trap 'kill $server; rm -rf "$data"' EXIT
xvfb-run -a mono tests/bin/Debug/net48/libraryVB.Tests.exe

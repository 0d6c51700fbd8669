#!/bin/bash
# Installs what is missing, builds the program and its tests, starts the database and the SQL
# Server stand-in, and runs the tests under Xvfb and Mono. Prints "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
bash scripts/install.sh
dotnet build tests/Tests.vbproj -nologo -v q -c Debug
bash scripts/services.sh start
export MONO_IOMAP=all
# The test assembly runs itself (tests/Program.vb) and ends with the line "N passed, N failed".
xvfb-run -a mono tests/bin/Debug/net48/RenvaTro.Tests.exe "$@"

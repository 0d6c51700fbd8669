#!/bin/bash
# Starts the program as its users do: MariaDB and the SQL Server stand-in, then RenvaTro under Mono
# (on $DISPLAY, or under Xvfb when there is none). Log in as admin / admin.
set -e
cd "$(dirname "$0")/.."
bash scripts/install.sh
dotnet build src/RenvaTro.vbproj -nologo -v q
bash scripts/services.sh start
mkdir -p /tmp/RenvaTro/IncomingFiles/Backup /tmp/RenvaTro/ReturnFiles /tmp/RenvaTro/ProvLetters /tmp/RenvaTro/Templates /tmp/RenvaTro/Reports
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then exec mono src/bin/Debug/net48/RenvaTro.exe; fi
exec xvfb-run -a mono src/bin/Debug/net48/RenvaTro.exe

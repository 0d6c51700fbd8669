#!/bin/bash
# Installs what is missing, builds the program and its tests, starts the database and the SQL
# Server stand-in, and runs the tests under Xvfb and Mono. Prints "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
need=()
for p in mono-complete xvfb xauth mariadb-server; do dpkg -s "$p" >/dev/null 2>&1 || need+=("$p"); done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
dotnet build tests/Tests.vbproj -nologo -v q -c Debug
[ -f scripts/services.sh ] && bash scripts/services.sh start
export MONO_IOMAP=all
runner=$(ls -d ~/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe)
set +e
xvfb-run -a mono "$runner" tests/bin/Debug/net48/RenvaTro.Tests.dll --noheader --result=/tmp/RenvaTro.TestResult.xml 2>&1 | tee /tmp/RenvaTro.test.log
set -e
line=$(grep -m1 "Test Count:" /tmp/RenvaTro.test.log || true)
passed=$(echo "$line" | sed -n 's/.*Passed: \([0-9]*\).*/\1/p')
failed=$(echo "$line" | sed -n 's/.*Failed: \([0-9]*\).*/\1/p')
echo "${passed:-0} passed, ${failed:-1} failed"
[ -n "$passed" ] && [ "$passed" -gt 0 ] && [ "${failed:-1}" -eq 0 ]

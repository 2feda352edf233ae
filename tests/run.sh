#!/usr/bin/env bash
# Builds the solution, starts the server stand-in on loopback, runs the xunit tests under Mono
# (inside xvfb-run, for the tests that open forms) and prints "N passed, N failed".
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build UnitReg.sln -c Debug -nologo -v q
export MONO_IOMAP=all
server=stubs/URServer/bin/Debug/URServer.exe
pid=""
if [ -f "$server" ]; then
    data=$(mktemp -d)
    mono "$server" http://127.0.0.1:8733/URServer "$data" < /dev/null > "$data/server.log" 2>&1 &
    pid=$!
    trap '[ -n "$pid" ] && kill $pid 2>/dev/null || true' EXIT
    for i in $(seq 1 60); do grep -q "listening" "$data/server.log" 2>/dev/null && break; sleep 1; done
    sleep 20   # calls in the server's first seconds can go unanswered under Mono
    export URSERVER_BASE=http://127.0.0.1:8733/URServer URSERVER_EXE="$PWD/$server"
fi
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
set +e
timeout 2400 xvfb-run -a mono "$runner" tests/UnitReg.Tests/bin/Debug/UnitReg.Tests.dll -parallel none > tests/last-run.txt 2>&1
rc=$?
set -e
cat tests/last-run.txt
summary=$(grep -E "^=== TEST EXECUTION SUMMARY ===" -A3 tests/last-run.txt | grep -E "Total: " | tail -1)
total=$(echo "$summary" | sed -E 's/.*Total: ([0-9]+).*/\1/')
failed=$(echo "$summary" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
echo "$((total - failed)) passed, $failed failed"
exit $rc

#!/usr/bin/env bash
# Builds the solution, starts the server stand-in on loopback, runs the xunit tests under Mono
# (inside xvfb-run, for the tests that open forms) and prints "N passed, N failed".
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build UnitReg.sln -c Debug -nologo -v q
export MONO_IOMAP=all
mkdir -p "$HOME/Desktop"   # Mono's file dialogs open there and refuse a missing folder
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
tests=tests/UnitReg.Tests/bin/Debug/UnitReg.Tests.dll
# Logout ends the program (Application.Exit), so it runs on its own, after the others.
logout=UnitReg.Tests.ShellTests.LogoutRecordsTheClosedSessionAndEndsTheProgram
set +e
timeout 2400 xvfb-run -a mono "$runner" $tests -parallel none -nomethod $logout > tests/last-run.txt 2>&1
rc1=$?
timeout 600 xvfb-run -a mono "$runner" $tests -parallel none -method $logout >> tests/last-run.txt 2>&1
rc2=$?
set -e
cat tests/last-run.txt
total=0; failed=0
for line in $(grep -E "^   UnitReg.Tests +Total: " tests/last-run.txt | sed -E 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+).*/\1:\2:\3/'); do
    IFS=: read -r t e f <<< "$line"
    total=$((total + t)); failed=$((failed + e + f))
done
echo "$((total - failed)) passed, $failed failed"
[ $rc1 -eq 0 ] && [ $rc2 -eq 0 ]

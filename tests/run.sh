#!/usr/bin/env bash
# Builds the solution and runs the xunit tests under Mono (inside xvfb-run, for the tests that open
# forms). Each test class (one group of jobs) runs against a server stand-in of its own, started on
# loopback with a fresh data folder, so that no group's stored rows meet another's. Prints
# "N passed, N failed" at the end.
set -euo pipefail
cd "$(dirname "$0")/.."
# One X display (Xvfb) for the whole run: starting one per test class now and then left a class
# with a display it could not open. -noreset keeps it up between classes (Xvfb otherwise resets
# when its last client leaves, and a class starting during that reset cannot open it).
[ -z "${DISPLAY:-}" ] && exec xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" bash tests/run.sh "$@"
# BuildTag=NAME builds into bin.NAME/obj.NAME, PORT picks the servers' port and CLASSES the test
# classes, so that several runs can go side by side.
dotnet build UnitReg.sln -c Debug -nologo -v q
export MONO_IOMAP=all
mkdir -p "$HOME/Desktop"   # Mono's file dialogs open there and refuse a missing folder
bin_dir=bin${BuildTag:+.$BuildTag}/Debug
server=stubs/URServer/$bin_dir/URServer.exe
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
bin=tests/UnitReg.Tests/$bin_dir
export URSERVER_BASE=http://127.0.0.1:${PORT:-8733}/URServer URSERVER_EXE="$PWD/$server"
# Logout ends the program (Application.Exit), so it runs on its own, after the rest of its class.
logout=UnitReg.Tests.ShellTests.LogoutRecordsTheClosedSessionAndEndsTheProgram
last=tests/last-run${BuildTag:+.$BuildTag}.txt
: > $last
rc=0
pid=""
trap '[ -n "$pid" ] && kill $pid 2>/dev/null || true' EXIT
run() {   # run ARGS...: one xunit run against a fresh server
    local data
    data=$(mktemp -d)
    mono "$server" "$URSERVER_BASE" "$data" < /dev/null > "$data/server.log" 2>&1 &
    pid=$!
    for i in $(seq 1 60); do grep -q "listening" "$data/server.log" 2>/dev/null && break; sleep 1; done
    # The tests' own data (agents, clients, codes the tests pick), on top of the seed.
    python3 -c "import sqlite3,sys; c=sqlite3.connect(sys.argv[1]); c.executescript(open(sys.argv[2]).read()); c.commit()" "$data/URServer.db" tests/UnitReg.Tests/TestData.sql
    (cd "$bin" && timeout 1200 mono "$runner" UnitReg.Tests.dll -parallel none "$@") >> $last 2>&1 || rc=1
    kill $pid 2>/dev/null || true
    wait $pid 2>/dev/null || true
    pid=""
}
for class in ${CLASSES:-$(sed -n 's/^Public Class \([A-Za-z]*Tests\)$/\1/p' tests/UnitReg.Tests/*.vb)}; do
    run -class UnitReg.Tests.$class -nomethod $logout
done
[ -z "${CLASSES:-}" ] && run -method $logout
cat $last
total=0; failed=0; skipped=0
for line in $(grep -E "^   UnitReg.Tests +Total: " $last | sed -E 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/\1:\2:\3:\4/'); do
    IFS=: read -r t e f k <<< "$line"
    total=$((total + t)); failed=$((failed + e + f)); skipped=$((skipped + k))
done
echo "$((total - failed - skipped)) passed, $failed failed, $skipped skipped"
exit $rc

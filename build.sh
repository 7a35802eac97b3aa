#!/usr/bin/env bash
# Centry's one build script.
#   bash build.sh            installs what is missing, builds the solution and runs every test project in it
#   bash build.sh build      installs what is missing and builds the solution
#   bash build.sh start ARGS starts the program (bin/CentryLoader.exe) under Mono, under xvfb-run without a display
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1

install_missing() {
    local need=""
    command -v mono >/dev/null || need="$need mono-complete"
    command -v xvfb-run >/dev/null || need="$need xvfb"
    command -v xauth >/dev/null || need="$need xauth"
    if [ -n "$need" ]; then
        apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null || exit 1
    fi
}

build() {
    install_missing
    dotnet build Centry.slnx -nologo -v q -clp:ErrorsOnly || exit 1
}

run_tests() {
    local runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
    local passed=0 failed=0 skipped=0 rc=0
    for proj in $(grep -o 'tests/[^"]*\.vbproj' Centry.slnx); do
        local dir name out
        dir=$(dirname "$proj"); name=$(basename "$proj" .vbproj)
        # A test project may bring the servers its tests talk to (started on loopback).
        [ -f "$dir/services.sh" ] && { bash "$dir/services.sh" || rc=1; }
        out=$(timeout 1200 xvfb-run -a mono "$runner" "tests/bin/$name/$name.dll" -noshadow 2>&1); local r=$?
        echo "$out" | grep -vE '^\s*$' | tail -n 40
        local line t e f s
        line=$(echo "$out" | grep -E "^\s+$name\s+Total:" | tail -1)
        if [ -z "$line" ]; then echo "$name: no result (exit $r)"; rc=1; failed=$((failed+1)); continue; fi
        t=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); e=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
        f=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/'); s=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
        passed=$((passed + t - f - s)); failed=$((failed + f + e)); skipped=$((skipped + s))
        [ "$r" -ne 0 ] && rc=1
    done
    echo "Tests: $passed passed, $failed failed, $skipped skipped"
    [ "$failed" -eq 0 ] && [ "$passed" -gt 0 ] || rc=1
    return $rc
}

case "${1:-test}" in
    build) build ;;
    start)
        shift
        [ -f bin/CentryLoader.exe ] || build
        if [ -n "${DISPLAY:-}" ]; then exec mono bin/CentryLoader.exe "$@"; else exec xvfb-run -a mono bin/CentryLoader.exe "$@"; fi ;;
    test|*) build; run_tests ;;
esac

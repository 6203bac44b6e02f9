#!/usr/bin/env bash
# bash run.sh test   installs what is missing, builds GalveNor and runs its tests
# bash run.sh start  builds GalveNor and starts it
# Both use the display they have, or Xvfb when there is none.
set -euo pipefail
cd "$(dirname "$0")"

if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v xauth >/dev/null ||
    ! command -v sqlite3 >/dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb xauth sqlite3
fi

on_display() {
    if [ -n "${DISPLAY:-}" ]; then "$@"; else xvfb-run -a "$@"; fi
}

case "${1:-}" in
test)
    dotnet build tests/GalveNor.Tests -c Release
    out=$(mktemp)
    status=0
    on_display mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
        tests/GalveNor.Tests/bin/Release/net48/GalveNor.Tests.dll -parallel none | tee "$out" || status=$?
    # The closing line in the plain form: N passed, N failed
    sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+).*/\1 \2 \3/p' "$out" |
        awk '{ print "tests: " $1 - $2 - $3 " passed, " $2 + $3 " failed" }'
    exit $status ;;
start)
    dotnet build src/GalveNor.vbproj -c Release
    # The levels database that App.config names, made from the schema when it is missing
    db=src/bin/Release/net48/Leveltks.db
    [ -f "$db" ] || sqlite3 "$db" < src/Niveles.sql
    on_display mono src/bin/Release/net48/GalveNor.exe ;;
*)
    echo "usage: bash run.sh test|start" >&2
    exit 2 ;;
esac

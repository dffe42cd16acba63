#!/usr/bin/env bash
# Builds the site, starts it (scripts/start.sh), runs the tests of tests/ against it, then stops it.
ROOT=$(cd "$(dirname "$0")/.." && pwd)
trap '"$ROOT/scripts/stop.sh"' EXIT
"$ROOT/scripts/start.sh" || exit 1
dotnet test "$ROOT/tests/Tests.vbproj" -nologo

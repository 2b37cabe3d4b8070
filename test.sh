#!/usr/bin/env bash
# Runs the tests under Xvfb against the SQL Server stand-in, on a fresh database.
set -euo pipefail
cd "$(dirname "$0")"
db_dir=$(mktemp -d)
trap 'rm -rf "$db_dir"' EXIT
DRUGSTORE_DB="$db_dir/drugstore.db" bash start.sh xvfb-run -a -s "-screen 0 1024x768x24" mono \
    "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/Drugstore.Tests/bin/Debug/net48/Drugstore.Tests.dll -noappdomain -parallel none

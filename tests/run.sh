#!/usr/bin/env bash
# Builds the program and its tests, makes the tests' database (ss_test) and runs the tests under
# Mono. Needs MariaDB running, with root logging in through the socket, and a display or xvfb-run.
set -euo pipefail
cd "$(dirname "$0")/.."
if [ -z "${DISPLAY:-}" ]; then exec xvfb-run -a bash "$0" "$@"; fi
src/setup-database.sh ss_test
dotnet build tests/ss.Tests
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net462/xunit.console.exe" tests/ss.Tests/bin/Debug/net48/ss.Tests.dll

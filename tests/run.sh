#!/usr/bin/env bash
# Builds the program and its tests, starts the stand-in database, and runs the tests under Mono
# on a virtual display.
set -eu
cd "$(dirname "$0")/.."
dotnet build tests/L2JDatabaseEditor.Tests.vbproj -nologo -v q
stubs/mariadb/start.sh
runner="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a mono "$runner" tests/bin/Debug/net48/L2JDatabaseEditor.Tests.dll -noshadow -parallel none "$@"

#!/usr/bin/env bash
# Builds SytaVan with its tests and runs them under Mono, under Xvfb, against the database
# sytavan_test of the PostgreSQL of this machine (started and loaded when needed).
set -euo pipefail
here=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$here/tests/SytaVan.Tests.vbproj" -nologo -v q
bash "$here/scripts/database.sh" sytavan_test
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
export MONO_IOMAP=all
cd "$here/tests/bin/Debug/net48"
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" SytaVan.Tests.dll "$@"

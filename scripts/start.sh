#!/usr/bin/env bash
# Starts SytaVan: builds it when needed, makes sure the database is there, and runs it under Mono,
# under Xvfb where there is no display. Arguments: the window (FRMCRLEAD, or FRMCRLEAD_T for the
# touch layout) and the call parameter string, both optional.
set -euo pipefail
here=$(cd "$(dirname "$0")/.." && pwd)
exe="$here/src/bin/Debug/net48/SytaVan.exe"
if [ ! -f "$exe" ] || [ -n "$(find "$here/src" "$here/stubs" -newer "$exe" -type f -not -path '*/bin/*' -not -path '*/obj/*' | head -1)" ]; then
  dotnet build "$here/src/SytaVan.vbproj" -nologo -v q
fi
bash "$here/scripts/database.sh"
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe" "$@"
fi
exec mono "$exe" "$@"

#!/usr/bin/env bash
# Builds the program and the board stand-in (stubs/), then
#   ./run.sh        starts the program, with the stand-in on its serial port;
#   ./run.sh test   starts MariaDB, loads db/schema.sql afresh and runs all tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build -v q src/NORLALIX.vbproj
dotnet build -v q -o stubs/Board/bin stubs/Board/Board.vbproj
gcc -shared -fPIC -O2 -o stubs/serial_lines.so stubs/serial_lines.c -ldl
export LD_PRELOAD=$PWD/stubs/serial_lines.so
setsid stubs/board.sh >/dev/null 2>&1 &
board=$!
trap 'kill -- -$board' EXIT
if [ "${1:-}" != test ]; then
  mono src/bin/Debug/net48/NORLALIX.exe
  exit
fi
service mariadb start >/dev/null
mariadb < db/schema.sql
dotnet build -v q tests/NORLALIX.Tests.vbproj
Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
xvfb=$!
export DISPLAY=:97
trap 'kill $xvfb; kill -- -$board' EXIT
status=0
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
  tests/bin/Debug/net48/NORLALIX.Tests.dll -parallel none -noshadow -noappdomain | tee /tmp/xunit.log || status=$?
# The runner's totals, as a plain closing line.
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' /tmp/xunit.log |
  awk '{ print "xunit: " $1 - $3 - $4 " passed, " $3 + $2 " failed, " $4 " skipped" }'
exit $status

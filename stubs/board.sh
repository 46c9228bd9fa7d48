#!/usr/bin/env bash
# Starts the board stand-in (Board/Board.vb) on a pseudo-terminal named $BOARD_PORT (default
# /dev/ttyUSB0), and again each time the program closes that port. The frames it gets are logged
# in $BOARD_LOG (default /tmp/board.log).
here=$(cd "$(dirname "$0")" && pwd)
port=${BOARD_PORT:-/dev/ttyUSB0}
log=${BOARD_LOG:-/tmp/board.log}
while true; do
  socat EXEC:"mono $here/Board/bin/Board.exe" PTY,link="$port",raw,echo=0,wait-slave 2>>"$log"
done

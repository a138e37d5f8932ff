#!/bin/sh
# STAND-IN for the Bluetooth serial device that EyeTrack drives the iPhone and dials through. It is
# a pseudo-terminal pair: one end is linked as a serial port (default /dev/ttyUSB0, which Mono lists,
# so it needs root), for EyeTrack to pick on the Settings tab and open at 9600 8N1; the other end
# prints what EyeTrack writes and passes on what is typed here, a key at a time.
LINK=${1:-/dev/ttyUSB0}
if [ -t 0 ]; then
    exec socat PTY,link="$LINK",raw,echo=0 STDIO,icanon=0,echo=0
fi
exec socat PTY,link="$LINK",raw,echo=0 STDIO

#!/usr/bin/env bash
# Stand-in for the scale on the serial port. A socat pty pair puts one end at a port name Mono
# lists (first argument, default /dev/ttyUSB0) and keeps the other (second, default /tmp/scale). One reading a text line every
# PAUSE seconds (0.3) goes to the program: the lines of standard input, or, when that is a
# terminal, a force rising by 20 up to 600 and then holding. What the program writes back
# (Chr(10) = 0a, Chr(20) = 14 in Auto mode) is shown in hex.
port=${1:-/dev/ttyUSB0}
peer=${2:-/tmp/scale}
socat pty,link="$port",raw,echo=0 pty,link="$peer",raw,echo=0 &
trap 'kill $(jobs -p) 2>/dev/null' EXIT
while [ ! -e "$peer" ]; do sleep 0.1; done
exec 3<>"$peer"
stdbuf -o0 od -An -tx1 -w1 -v <&3 | sed -u 's/^/vom Programm:/' &
if [ -t 0 ]; then
  for ((kraft = 0; ; kraft = kraft < 600 ? kraft + 20 : 600)); do echo "$kraft" >&3; sleep "${PAUSE:-0.3}"; done
else
  while read -r zeile; do echo "$zeile" >&3; sleep "${PAUSE:-0.3}"; done
fi

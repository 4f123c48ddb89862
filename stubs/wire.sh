#!/usr/bin/env bash
# Stand-in, not part of the program: a null-modem wire for a machine without serial devices.
# Builds ptyshim.so, joins two pseudo-terminals with socat as $WIRE_A and $WIRE_B (by default
# /dev/ttyUSB90 and /dev/ttyUSB91, which SerialPort.GetPortNames lists), runs the command given
# with the shim preloaded, then stops the wire.
# Usage: bash stubs/wire.sh COMMAND [ARGS...]
set -e
here=$(cd "$(dirname "$0")" && pwd)
A=${WIRE_A:-/dev/ttyUSB90}
B=${WIRE_B:-/dev/ttyUSB91}
gcc -shared -fPIC -O2 -o "$here/ptyshim.so" "$here/ptyshim.c" -ldl
socat pty,raw,echo=0,link="$A" pty,raw,echo=0,link="$B" &
wire=$!
trap 'kill $wire 2>/dev/null; wait $wire 2>/dev/null || true' EXIT
for _ in $(seq 50); do [ -e "$A" ] && [ -e "$B" ] && break; sleep 0.1; done
LD_PRELOAD="$here/ptyshim.so" "$@"

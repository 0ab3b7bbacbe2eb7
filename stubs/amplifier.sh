#!/bin/bash
# Stand-in for the amplifier (a device, not rebuilt): a virtual serial line. socat makes a
# pseudo-terminal whose program end is linked at $AMP_PORT (type that path into COM PORT); the
# amplifier's end is read here, and each frame it receives, up to and including '#', is printed on
# a line of its own to stderr and appended to $AMP_LOG.
# With a command, it builds the null-modem preload library (nullmodem.c) that lets Mono's
# SerialPort open the pseudo-terminal, runs the command with it loaded, and stops when it ends;
# without one, it runs until stopped.
#   bash stubs/amplifier.sh [command...]
set -e
here=$(cd "$(dirname "$0")" && pwd)
export AMP_PORT=${AMP_PORT:-/tmp/proamp-com} AMP_LOG=${AMP_LOG:-/tmp/proamp-amplifier.log}
: > "$AMP_LOG"
socat -u PTY,link="$AMP_PORT",rawer STDOUT | while IFS= read -r -d '#' frame; do
    printf '%s#\n' "$frame" | tee -a "$AMP_LOG" >&2
done &
while [ ! -e "$AMP_PORT" ]; do sleep 0.1; done
echo "amplifier stand-in: COM PORT $AMP_PORT, frames also in $AMP_LOG" >&2
[ $# -eq 0 ] && wait
gcc -shared -fPIC -O2 -Wall -o "$here/nullmodem.so" "$here/nullmodem.c" -ldl
status=0
LD_PRELOAD="$here/nullmodem.so" "$@" || status=$?
pkill -f "socat -u PTY,link=$AMP_PORT," || true
exit $status

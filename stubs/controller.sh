#!/usr/bin/env bash
# Starts the controller stand-in (see Controller/Controller.vb) behind /dev/ttyUSB0: builds it and
# the ioctl shim, links a socat pty pair (/dev/ttyUSB0 for the program, stubs/bin/controller.pty for
# the stand-in) and runs the stand-in at module address 1 in the background. Prints the LD_PRELOAD
# line that the program needs. Stop it with: stubs/controller.sh stop
set -eu
here=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$here/bin"
pidfile="$here/bin/controller.pids"
if [ -f "$pidfile" ]; then kill $(cat "$pidfile") 2>/dev/null || true; rm -f "$pidfile"; fi
[ "${1:-}" = stop ] && exit 0
gcc -shared -fPIC -o "$here/bin/ttyshim.so" "$here/ttyshim.c" -ldl
dotnet build "$here/Controller/Controller.vbproj" -nologo -v q -o "$here/bin/controller" >/dev/null
socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link="$here/bin/controller.pty" >/dev/null 2>&1 &
echo $! > "$pidfile"
for _ in $(seq 50); do [ -e "$here/bin/controller.pty" ] && [ -e /dev/ttyUSB0 ] && break; sleep 0.1; done
mono "$here/bin/controller/Controller.exe" "$here/bin/controller.pty" 1 "$here/controller.hgm" "$here/eventlog.txt" >"$here/bin/controller.log" 2>&1 &
echo $! >> "$pidfile"
echo "LD_PRELOAD=$here/bin/ttyshim.so"

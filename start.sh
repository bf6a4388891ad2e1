#!/usr/bin/env bash
# Builds and starts HGM6500 under mono, talking to the controller stand-in (stubs/controller.sh)
# on /dev/ttyUSB0, on this X display or on Xvfb (:88, or the next free one) where there is none.
set -u
cd "$(dirname "$0")"
dotnet build src/HGM6500.vbproj -nologo -v q >/dev/null || exit 1
preload=$(stubs/controller.sh) || exit 1
stubs/printer.sh || echo "no printer stand-in: the LED insert print needs cups-daemon and cups-client"
out=src/bin/Debug/net48
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  n=88
  while [ -e /tmp/.X$n-lock ]; do n=$((n + 1)); done
  Xvfb :$n -screen 0 1280x1024x24 >/dev/null 2>&1 &
  export DISPLAY=:$n
  echo "Xvfb display :$n"
  for _ in $(seq 50); do [ -e /tmp/.X11-unix/X$n ] && break; sleep 0.1; done
fi
cd "$out" && env "$preload" mono HGM6500.exe
status=$?
cd - >/dev/null && stubs/controller.sh stop
exit $status

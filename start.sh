#!/usr/bin/env bash
# Builds and starts HGM6500 under mono, on this X display or on Xvfb where there is none.
set -u
cd "$(dirname "$0")"
dotnet build src/HGM6500.vbproj -nologo -v q || exit 1
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :88 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  export DISPLAY=:88
  sleep 1
fi
cd src/bin/Debug/net48 && exec mono HGM6500.exe

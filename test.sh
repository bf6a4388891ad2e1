#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under mono on an X display (Xvfb where
# there is none). Prints "N passed, N failed" and exits non-zero when a test fails.
set -u
cd "$(dirname "$0")"
dotnet build tests/HGM6500.Tests.vbproj -nologo -v q -c Debug || exit 1
out=tests/bin/Debug/net48
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :77 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  xvfb=$!
  export DISPLAY=:77
  sleep 1
fi
# Mono's WinForms may crash while finalizing forms at exit, after the summary: the summary
# line decides, not the exit code.
(cd "$out" && timeout 900 mono xunit.console.exe HGM6500.Tests.dll -noappdomain -noshadow) > "$out/xunit.log" 2>&1
[ -n "${xvfb:-}" ] && kill "$xvfb"
grep -v "^  *at \|GDI+ status\|UnhandledException" "$out/xunit.log"
line=$(grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" "$out/xunit.log" | tail -1)
[ -n "$line" ] || { echo "0 passed, 1 failed"; exit 1; }
read -r total errors failed skipped <<<"$(echo "$line" | tr -dc '0-9 ' | tr -s ' ')"
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed"
[ $((errors + failed)) -eq 0 ] && [ "$total" -gt 0 ]

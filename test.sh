#!/usr/bin/env bash
# Builds the program and its tests, starts the controller and printer stand-ins (stubs/), then runs
# the tests under mono on an X display (Xvfb where there is none). Prints "N passed, N failed" and
# exits non-zero when a test fails.
set -u
cd "$(dirname "$0")"
dotnet build tests/HGM6500.Tests.vbproj -nologo -v q -c Debug || exit 1
out=tests/bin/Debug/net48
preload=$(stubs/controller.sh) || exit 1
stubs/printer.sh || exit 1
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  n=77
  while [ -e /tmp/.X$n-lock ]; do n=$((n + 1)); done
  Xvfb :$n -screen 0 1280x1024x24 >/dev/null 2>&1 &
  xvfb=$!
  export DISPLAY=:$n
  for _ in $(seq 50); do [ -e /tmp/.X11-unix/X$n ] && break; sleep 0.1; done
fi
# Mono's WinForms may crash or hang while finalizing forms at exit, after the summary: the
# summary line decides, not the exit code, and the runner is stopped once it is printed.
(cd "$out" && exec env "$preload" mono xunit.console.exe HGM6500.Tests.dll -noappdomain -noshadow -verbose) > "$out/xunit.log" 2>&1 &
runner=$!
for _ in $(seq 1800); do
  grep -q "Total: [0-9]*, Errors" "$out/xunit.log" && sleep 2 && break
  kill -0 "$runner" 2>/dev/null || break
  sleep 0.5
done
kill "$runner" 2>/dev/null
[ -n "${xvfb:-}" ] && kill "$xvfb"
stubs/controller.sh stop
grep -v "^  *at \|GDI+ status\|UnhandledException" "$out/xunit.log"
line=$(grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" "$out/xunit.log" | tail -1)
[ -n "$line" ] || { echo "0 passed, 1 failed"; exit 1; }
read -r total errors failed skipped <<<"$(echo "$line" | tr -dc '0-9 ' | tr -s ' ')"
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed"
[ $((errors + failed)) -eq 0 ] && [ "$total" -gt 0 ]

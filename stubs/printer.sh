#!/usr/bin/env bash
# Starts the printer stand-in (a device, not rebuilt) that the LED insert window's page setup and
# print preview need: a CUPS queue "Insert" described by printer.ppd that discards what it is sent
# (file:///dev/null), made the default printer. Needs cupsd and lpadmin (cups-daemon, cups-client).
set -eu
here=$(cd "$(dirname "$0")" && pwd)
lpstat -p Insert >/dev/null 2>&1 && exit 0
if ! grep -q "^FileDevice Yes" /etc/cups/cups-files.conf; then
  echo "FileDevice Yes" >> /etc/cups/cups-files.conf
  pkill -x cupsd || true
  for _ in $(seq 50); do pgrep -x cupsd >/dev/null || break; sleep 0.1; done
fi
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 50); do lpstat -r 2>/dev/null | grep -q "scheduler is running" && break; sleep 0.1; done
lpadmin -p Insert -E -v file:///dev/null -P "$here/printer.ppd" 2>/dev/null
lpadmin -d Insert

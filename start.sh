#!/usr/bin/env bash
# Starts Inventory Manager (bash start.sh) or InventoryManager (bash start.sh InventoryManager) under Mono.
# With no display it runs under Xvfb with a window manager (openbox); take screenshots with
# `import -window root x.png` on the display it prints. As root it also starts the SMTP and printer stand-ins.
set -e
cd "$(dirname "$0")/src"
case "${1:-App}" in
  InventoryManager) proj=InventoryManager; exe=InventoryManager.exe ;;
  *) proj=App; exe=InventoryManagerApp.exe ;;
esac
dotnet build "$proj.vbproj" -nologo -v q -clp:ErrorsOnly
out="${BUILDROOT:+$BUILDROOT/bin/$proj}"
out="${out:-bin/$proj}/Debug/net48"
if [ "$(id -u)" = 0 ]; then
  bash ../stubs/Smtp/start.sh "${SMTP_STANDIN_MAIL:-/tmp/inventory-mail}" >/dev/null
  bash ../stubs/Printer/start.sh "${PRINTER_STANDIN_PDF:-/tmp/inventory-print}" >/dev/null
fi
export PATH="$PWD/../stubs/Calc/path:$PATH" MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then exec mono "$out/$exe"; fi
n=90; while [ -e /tmp/.X$n-lock ]; do n=$((n+1)); done
Xvfb :$n -screen 0 1280x1024x24 >/dev/null 2>&1 & xvfb=$!
trap 'kill $xvfb' EXIT
export DISPLAY=:$n; sleep 1; echo "display: $DISPLAY"
openbox >/dev/null 2>&1 &
mono "$out/$exe"

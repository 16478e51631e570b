#!/bin/bash
# Stand-in for a printer (a device): a CUPS print server with one PDF printer (Debian's cups and
# printer-driver-cups-pdf), made the default printer, so that the code's own print path
# (PrintDocument on the default printer, e.g. InventoryManager's Module1.Print) runs. Run as root.
#   bash stubs/Printer/start.sh <pdf folder>   installs the two packages if missing, starts cupsd
#                                              (unless one runs already), adds the printer
#                                              "InventoryPDF" and makes it the default; each job
#                                              printed becomes a .pdf file in <pdf folder>.
#   bash stubs/Printer/start.sh stop           stops the cupsd this script started.
# State (pid, log): $PRINTER_STANDIN_STATE, default /var/tmp/inventory-printer-standin.
set -e
state=${PRINTER_STANDIN_STATE:-/var/tmp/inventory-printer-standin}
mkdir -p "$state"

stop() {
    if [ -f "$state/cupsd.pid" ]; then
        kill "$(cat "$state/cupsd.pid")" 2>/dev/null || true
        rm -f "$state/cupsd.pid"
    fi
}

if [ "$1" = "stop" ]; then stop; exit 0; fi
if [ -z "$1" ]; then echo "usage: $0 <pdf folder> | stop" >&2; exit 2; fi
if [ "$(id -u)" != 0 ]; then echo "$0: run as root (it installs packages and runs cupsd)" >&2; exit 1; fi
mkdir -p "$1"
chmod 1777 "$1"
out=$(cd "$1" && pwd)

if [ ! -x /usr/sbin/cupsd ] || [ ! -x /usr/lib/cups/backend/cups-pdf ]; then
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq cups printer-driver-cups-pdf >"$state/apt.log" 2>&1 \
        || { apt-get update -qq >/dev/null 2>&1; DEBIAN_FRONTEND=noninteractive apt-get install -y -qq cups printer-driver-cups-pdf >"$state/apt.log" 2>&1; }
fi

# Every job lands in <pdf folder>, whoever prints it.
sed -i -E "s|^#?Out .*|Out $out|; s|^#?AnonDirName .*|AnonDirName $out|" /etc/cups/cups-pdf.conf

if ! lpstat -r 2>/dev/null | grep -q "is running"; then
    stop
    nohup /usr/sbin/cupsd -f >"$state/cupsd.log" 2>&1 &
    echo $! > "$state/cupsd.pid"
    for i in $(seq 50); do
        lpstat -r 2>/dev/null | grep -q "is running" && break
        sleep 0.2
    done
fi
lpstat -r 2>/dev/null | grep -q "is running" || { echo "cupsd did not start; see $state/cupsd.log" >&2; exit 1; }

# (lpadmin warns that printer drivers are deprecated; the PPD still works with this CUPS.)
lpadmin -p InventoryPDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>>"$state/lpadmin.log"
lpadmin -d InventoryPDF
cupsenable InventoryPDF
cupsaccept InventoryPDF

#!/usr/bin/env bash
# Stand-in for the printer, a device: Debian's CUPS with the cups-pdf printer "PDF" as the default,
# so that Print writes the message to a PDF file (under ~/PDF for root). Installs what is missing
# and starts cupsd; run it as root.
set -eu
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf
fi
# lpstat -r exits 0 either way, and pgrep also finds a cupsd that is dead or ending, so ask
# the scheduler itself, start it where it doesn't answer, and wait for it.
running() { lpstat -r 2>/dev/null | grep -qx "scheduler is running"; }
running || cupsd
for i in $(seq 1 20); do running && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

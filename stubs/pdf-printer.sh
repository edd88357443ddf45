#!/usr/bin/env bash
# Stand-in for a printer on a machine that has none: a CUPS queue named PDF that writes
# each print job as a PDF file into ~/PDF. It installs Debian's cups and
# printer-driver-cups-pdf where missing, starts cupsd when it is not running, adds the
# queue and makes it the default printer. Run it as root, once per machine start.
set -e
if ! command -v cupsd >/dev/null || [ ! -x /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 30); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
lpstat -d

#!/usr/bin/env bash
# Stand-in for a printer: a CUPS PDF printer from Debian's packages (cups, printer-driver-cups-pdf),
# made the default printer, so that what InstaHTML prints lands as a PDF in ~/PDF.
# Installs the packages when missing, starts cupsd when it is not running, adds the printer "PDF".
set -euo pipefail
ppd=/usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
if ! command -v cupsd >/dev/null || [ ! -f "$ppd" ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 50); do lpstat -r | grep -q "is running" && break; sleep 0.2; done
lpadmin -p PDF -E -v cups-pdf:/ -P "$ppd"
lpadmin -d PDF

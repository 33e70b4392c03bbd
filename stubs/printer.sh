#!/usr/bin/env bash
# Printer stand-in: Debian's CUPS with its PDF printer, set up as the default printer "PDF".
# Printed pages land as PDF files in ~/PDF. A real printer is not needed.
set -e
command -v cupsd >/dev/null && [ -e /usr/lib/cups/backend/cups-pdf ] ||
  DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf
pgrep -x cupsd >/dev/null || cupsd
lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

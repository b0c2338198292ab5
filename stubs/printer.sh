#!/usr/bin/env bash
# Stand-in printer (a printer is a device, not part of the build): Debian's CUPS with a CUPS-PDF
# queue as the default printer, so "drukuj" in instrukcje writes the page to a PDF under ~/PDF.
# Run as root before printing.
set -euo pipefail
if ! dpkg -s cups printer-driver-cups-pdf >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

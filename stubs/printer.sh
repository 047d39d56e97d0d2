#!/usr/bin/env bash
# Stand-in printer: this machine has no printer device, so Debian's CUPS with cups-pdf serves
# as one (jobs land as PDF files in ~/PDF). Starts cupsd when it isn't running and makes a PDF
# printer the default. Needs the Debian packages cups and printer-driver-cups-pdf.
set -e
running() { lpstat -r 2>/dev/null | grep -q 'is running'; }
running || cupsd
for i in $(seq 50); do running && break; sleep 0.2; done
lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null

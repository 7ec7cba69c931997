#!/usr/bin/env bash
# Printer stand-in: Debian's CUPS with the cups-pdf queue, which writes each print job as a PDF
# into $HOME/PDF. Starts cupsd when it is not running and adds a default queue named PDF when it
# is missing. Needs the packages cups and printer-driver-cups-pdf.
set -euo pipefail
pgrep -x cupsd >/dev/null || cupsd
for try in $(seq 50); do lpstat -r 2>/dev/null | grep -q "scheduler is running" && break; sleep 0.2; done
if ! lpstat -p PDF >/dev/null 2>&1; then
    lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
    lpadmin -d PDF
fi

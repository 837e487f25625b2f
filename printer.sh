#!/usr/bin/env bash
# Gives the program a printer: starts Debian's cupsd if it is not running and makes the cups-pdf
# printer "PDF" the default. Printed pages then come out as PDF files in $HOME/PDF (or, for a user
# cups-pdf does not know, /var/spool/cups-pdf/ANONYMOUS). Safe to run again.
set -euo pipefail
running() { LC_ALL=C lpstat -r 2>/dev/null | grep -qx "scheduler is running"; }
running || cupsd
for _ in $(seq 50); do running && break; sleep 0.1; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

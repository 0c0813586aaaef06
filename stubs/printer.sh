#!/usr/bin/env bash
# Stand-in for a real printer: starts CUPS and makes Debian's cups-pdf virtual printer "PDF" the
# default, so Datei > Drucken has a printer; each printed page lands as a PDF under ~/PDF.
# Needs the packages cups and printer-driver-cups-pdf; run it as root before starting the program.
set -e
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 100); do lpstat -r 2>/dev/null | grep -qx "scheduler is running" && break; sleep 0.2; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

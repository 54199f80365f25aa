#!/usr/bin/env bash
# The printer stand-in: starts CUPS and adds a CUPS-PDF queue as the default printer, so that
# printing and print preview work. Printed pages land as PDF files in ~/PDF.
set -eu
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do [ "$(lpstat -r 2>/dev/null)" = "scheduler is running" ] && break; sleep 0.2; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

#!/usr/bin/env bash
# Stand-in for a real printer: Debian's CUPS with the cups-pdf printer (packages cups and
# printer-driver-cups-pdf, installed by .ci/run). Starts cupsd if it is not running and makes a
# cups-pdf queue named PDF the default, so every print job becomes a PDF file in ~/PDF (the Out
# setting of /etc/cups/cups-pdf.conf). Installs nothing; running it again changes nothing.
set -eu
running() { [ "$(lpstat -r 2>/dev/null)" = "scheduler is running" ]; }
if ! running; then
  cupsd
  for _ in $(seq 50); do running && break; sleep 0.1; done
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
  lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
fi
[ "$(lpstat -d 2>/dev/null)" = "system default destination: PDF" ] || lpadmin -d PDF
mkdir -p ~/PDF

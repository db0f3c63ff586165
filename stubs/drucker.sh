#!/usr/bin/env bash
# STAND-IN für einen Drucker: dieser Rechner hat keinen. Installiert und startet CUPS mit einem
# PDF-Drucker (cups-pdf) als Standard; Mono druckt und zeigt die Vorschau darüber, die PDFs landen in ~/PDF.
set -e
if ! command -v cupsd >/dev/null || [ ! -f /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd ]; then
  apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

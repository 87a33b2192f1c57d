#!/usr/bin/env bash
# Stand-in for a printer: a local CUPS queue "PDF" (Debian's cups with the CUPS-PDF backend), made
# the default printer; each print job becomes a PDF file in ~/PDF. Installs and starts what is missing.
set -euo pipefail
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq cups printer-driver-cups-pdf >/dev/null
fi
lpstat -r 2>/dev/null | grep -q "is running" || cupsd
for _ in $(seq 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF

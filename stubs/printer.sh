#!/usr/bin/env bash
# Printer stand-in: this machine has no printer, and Mono's print preview and printing refuse to
# run without one. This installs Debian's CUPS with its PDF printer driver, starts cupsd and adds
# a default printer "PDF", so a preview renders and each printed job becomes a PDF in ~/PDF.
set -e
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq cups printer-driver-cups-pdf >/dev/null
fi
# lpstat -r exits 0 even when no scheduler answers, so wait for its words; start cupsd once none runs.
for i in $(seq 1 40); do
    lpstat -r 2>/dev/null | grep -qx "scheduler is running" && break
    pgrep -x cupsd >/dev/null || cupsd
    sleep 0.5
done
if ! lpstat -p PDF >/dev/null 2>&1; then
    lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
fi
lpadmin -d PDF

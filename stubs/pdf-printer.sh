#!/usr/bin/env bash
# Stand-in for the printer, a device: CUPS's PDF printer. Installs Debian's cups and
# printer-driver-cups-pdf where missing, starts cupsd where it is not running, and adds a queue
# named PDF as the default; what is printed to it lands as PDF files in the user's ~/PDF.
set -e
if ! dpkg -s cups printer-driver-cups-pdf >/dev/null 2>&1; then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

#!/usr/bin/env bash
# Gives this machine a printer for File > Print: installs Debian's cups and cups-pdf, starts cupsd
# and makes a cups-pdf queue named PDF the default, so printing writes a PDF file into the PDF
# folder of the printing user's home. cups-pdf takes that home from the user's account
# (/etc/passwd, e.g. /root/PDF), not from $HOME. Safe to run again, also while cupsd runs.
set -euo pipefail
if ! dpkg -s cups printer-driver-cups-pdf >/dev/null 2>&1; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq cups printer-driver-cups-pdf >/dev/null
fi
cupsctl >/dev/null 2>&1 || cupsd
lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_noopt.ppd -E
lpadmin -d PDF

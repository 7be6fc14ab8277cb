#!/bin/bash
# Stand-in for a printer: installs CUPS with its PDF printer (cups-pdf), starts cupsd and makes a
# cups-pdf queue the default. What the program prints lands as a PDF under the user's ~/PDF.
set -e
export DEBIAN_FRONTEND=noninteractive
dpkg -s cups printer-driver-cups-pdf >/dev/null 2>&1 || apt-get install -y cups printer-driver-cups-pdf
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF

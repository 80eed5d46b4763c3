#!/bin/bash
# Stand-in for the shop's receipt printer: Debian's CUPS with cups-pdf. Starts cupsd when it
# is not running and makes a cups-pdf queue named PDF the default printer, so that a printed
# receipt becomes a PDF file in cups-pdf's output folder (/root/PDF for root, else ~/PDF).
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

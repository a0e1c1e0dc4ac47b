#!/usr/bin/env bash
# Stand-in for the user's printer: starts CUPS and makes the cups-pdf queue "PDF" the default
# printer when it is missing. A printed report lands as a PDF in ~/PDF.
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_noopt.ppd
lpadmin -d PDF

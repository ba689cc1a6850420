#!/usr/bin/env bash
# Stand-in for a real printer: a CUPS-PDF queue "PDF" as the default printer; each page lands as a PDF in ~/PDF.
set -e
for i in $(seq 100); do
  lpstat -r | grep -q "scheduler is running" && break
  pgrep -x cupsd >/dev/null || cupsd
  sleep 0.2
done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_noopt.ppd
lpadmin -d PDF

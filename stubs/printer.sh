#!/usr/bin/env bash
# Stand-in for a printer: a CUPS queue named PDF, the default, that writes each printed job as a
# PDF file into $HOME/PDF. Starts cupsd when it is not running.
set -e
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

#!/bin/bash
# Stand-in for a cheque printer, a device that this machine lacks: starts Debian's CUPS with the
# cups-pdf printer "PDF" as the default printer, so a printed cheque becomes a PDF file, in
# ~/PDF of the user whose program printed it (see /etc/cups/cups-pdf.conf).
# Needs the packages cups and printer-driver-cups-pdf; run as root.
set -e
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "scheduler is running" && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
lpstat -d

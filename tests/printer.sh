#!/usr/bin/env bash
# Gives the machine a default printer that writes PDF files (cups + cups-pdf), for the jobs that print.
set -eu
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
sed -i 's#^Out .*#Out /var/spool/cups-pdf/out#' /etc/cups/cups-pdf.conf
mkdir -p /var/spool/cups-pdf/out
echo "printer: $(lpstat -d)"

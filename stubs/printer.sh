#!/usr/bin/env bash
# STAND-IN for a printer: Debian's CUPS with the cups-pdf printer "PDF" as the default printer
# (packages cups and printer-driver-cups-pdf). Every document printed lands as a PDF in the folder
# given as the argument (~/PDF when none is given). Run as root.
out=${1:-$HOME/PDF}
mkdir -p "$out" && chmod 1777 "$out"
sed -i "s|^#\?Out .*|Out $out|" /etc/cups/cups-pdf.conf
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.1; done
lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

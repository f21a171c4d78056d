#!/usr/bin/env bash
# The printer stand-in: Debian's cups with printer-driver-cups-pdf as the default queue "PDF";
# the queue lets the print preview draw (cups-pdf's output folder: $PRINELIA_PDF_DIR).
out=${PRINELIA_PDF_DIR:-/tmp/prinelia-pdf}
mkdir -p "$out" && chmod 1777 "$out"
sed -i "s|^#\?Out .*|Out $out|; s|^#\?AnonDirName .*|AnonDirName $out|" /etc/cups/cups-pdf.conf
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF 2>/dev/null

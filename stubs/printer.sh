#!/bin/sh
# Stand-in for a printer: starts CUPS with a PDF printer (Debian's printer-driver-cups-pdf) as the
# default, so PrintDocument.Print prints here; each page lands as a PDF in ~/PDF of the user who
# prints. Needs root; run it once before printing (.ci/run does).
pgrep -x cupsd >/dev/null || cupsd
for i in 1 2 3 4 5; do lpstat -r >/dev/null 2>&1 && break; sleep 1; done
lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd
lpoptions -d PDF >/dev/null

#!/usr/bin/env bash
# Stand-in printer: CUPS with Debian's cups-pdf virtual printer, which turns each print job into a
# PDF file (for root, under ~/PDF). It installs nothing: .ci/run installs cups, cups-client and
# printer-driver-cups-pdf. Starts cupsd if it is not running and adds the PDF queue as the default
# printer if there is none.
set -e
running() { lpstat -r 2>/dev/null | grep -q "scheduler is running"; }
running || cupsd
for _ in $(seq 50); do running && break; sleep 0.2; done
if ! lpstat -d 2>/dev/null | grep -q "system default destination:"; then
  lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_noopt.ppd -E
  lpadmin -d PDF
fi

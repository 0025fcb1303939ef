#!/bin/bash
# Stand-in for the printer the configuration sheets print on: a CUPS queue "PDF" (default
# printer) that writes each job as a PDF through cups-pdf (printer-driver-cups-pdf), into the
# Out directory of /etc/cups/cups-pdf.conf (${HOME}/PDF of the printing user, /root/PDF for root).
# Safe to run again: starts cupsd only when it is not running and re-creates the same queue.
set -e
if ! lpstat -r | grep -q "scheduler is running"; then
    cupsd
    for i in $(seq 50); do lpstat -r | grep -q "scheduler is running" && break; sleep 0.1; done
fi
lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

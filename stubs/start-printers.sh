#!/bin/sh
# Stand-in for the printers the program prints on (devices that can't be had here): starts the
# CUPS scheduler if it is not running and adds two cups-pdf queues, PDF1 and PDF2 (PDF1 is the
# default). A job sent to either lands as a PDF in ~/PDF of the user who printed it. The dialogs
# pick the second installed printer, so both queues are needed. Run it once before the program.
set -e
if ! lpstat -r 2>/dev/null | grep -q "^scheduler is running"; then
    mkdir -p /run/cups /var/spool/cups /var/log/cups
    cupsd
    i=0
    until lpstat -r 2>/dev/null | grep -q "^scheduler is running"; do
        i=$((i + 1))
        if [ "$i" -gt 50 ]; then echo "start-printers: cupsd did not start" >&2; exit 1; fi
        sleep 0.2
    done
fi
for q in PDF1 PDF2; do
    lpadmin -p "$q" -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -o PageSize=Letter
done
lpadmin -d PDF1

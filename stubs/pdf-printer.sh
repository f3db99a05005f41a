#!/bin/sh
# Stand-in for a printer device: a virtual PDF printer from Debian's cups and
# printer-driver-cups-pdf. Starts the CUPS daemon when it isn't running and adds the cups-pdf
# queue PDF as the default printer, so every Print job becomes a PDF in ~/PDF of the user who
# printed. Needs root: sudo stubs/pdf-printer.sh
set -e
lpstat -r | grep -q "not running" && cupsd
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null

#!/usr/bin/env bash
# The printer stand-in: CUPS with a cups-pdf queue. Installs cups and printer-driver-cups-pdf where they are missing,
# starts cupsd where no scheduler answers, and where CUPS has no printer adds the queue PDF as the default printer.
# Mono's System.Drawing.Printing lists the printers of CUPS (through libcups, which honours CUPS_SERVER); cups-pdf
# writes each job as a PDF file into ~/PDF of the user who printed (the home of the passwd entry; root: /root/PDF).
set -eo pipefail
[ "$(id -u)" = 0 ] || SUDO=sudo
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  $SUDO apt-get update -qq
  DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y -qq cups printer-driver-cups-pdf >/dev/null
fi
if ! lpstat -r 2>/dev/null | grep -q "is running"; then
  $SUDO cupsd
  for i in $(seq 40); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
fi
if ! lpstat -v >/dev/null 2>&1; then
  $SUDO lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
  $SUDO lpadmin -d PDF
fi

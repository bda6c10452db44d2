#!/bin/bash
# The printer is a device: Debian's CUPS with the cups-pdf printer "PDF", the default printer, stands
# in for it; what the program prints lands as a PDF in the user's ~/PDF. Installs, starts and adds
# only what is missing (as root), so it can run any number of times.
inst() { apt-get install -y -qq cups printer-driver-cups-pdf >/dev/null 2>&1; }
[ -x /usr/sbin/cupsd ] && [ -e /usr/lib/cups/backend/cups-pdf ] || inst || { apt-get update -qq >/dev/null 2>&1 && inst; } ||
    { echo "printer.sh: cannot install cups" >&2; exit 1; }
lpstat -r 2>/dev/null | grep -q "is running" || {
    /usr/sbin/cupsd || exit 1
    for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.1; done
}
lpstat -p PDF >/dev/null 2>&1 ||
    /usr/sbin/lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E 2>/dev/null || { echo "printer.sh: cannot add the printer" >&2; exit 1; }
[ "$(lpstat -d 2>/dev/null)" = "system default destination: PDF" ] || lpoptions -d PDF >/dev/null

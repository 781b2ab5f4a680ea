#!/bin/bash
# Stand-in for a printer: a CUPS PDF printer (Debian's cups and printer-driver-cups-pdf), set as
# the default, so File > Print can open its page setup and preview. Run as root.
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.1; done
if ! lpstat -v PDF >/dev/null 2>&1; then
    lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
    lpadmin -d PDF
fi

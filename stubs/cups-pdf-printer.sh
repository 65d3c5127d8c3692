#!/bin/sh
# Printer host set-up, not part of the program: installs Debian's CUPS with the cups-pdf
# driver, starts cupsd and makes its PDF printer the default, so that printing works on a
# machine with no printer. The PDFs land in $HOME/PDF. Run it as root.
set -e
if ! command -v cupsd >/dev/null || [ ! -e /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
for i in 1 2 3 4 5 6 7 8 9 10; do
    lpstat -r | grep -q "scheduler is running" && break
    sleep 1
done
lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF

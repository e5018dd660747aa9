#!/usr/bin/env bash
# Stand-in printer for machines with none: Debian's cups-pdf queue, named PDF and made the default
# printer, writes every print job as a PDF file into $HOME/PDF. Starts cupsd when it is not running.
set -euo pipefail
if ! lpstat -r | grep -q "is running"; then
    cupsd
    for _ in $(seq 50); do
        lpstat -r | grep -q "is running" && break
        sleep 0.2
    done
fi
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

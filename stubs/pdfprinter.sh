#!/usr/bin/env bash
# Stand-in for the Windows printer: installs Debian's CUPS with the cups-pdf driver (when missing),
# starts cupsd if none runs, and makes a PDF printer the default, so that printed pages become PDF
# files in ~/PDF (root's: /root/PDF), each job's file named with its job number in front, so no job
# overwrites another. Mono's Print and print preview need a printer.
set -euo pipefail
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q cups printer-driver-cups-pdf >/dev/null
fi
sed -i 's/^#* *Label .*/Label 1/' /etc/cups/cups-pdf.conf
lpstat -r 2>/dev/null | grep -q "is running" || cupsd
for i in $(seq 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
if ! lpstat -p PDF >/dev/null 2>&1; then
  ppd=$(ls /usr/share/ppd/cups-pdf/*.ppd 2>/dev/null | head -1)
  lpadmin -p PDF -E -v cups-pdf:/ ${ppd:+-P "$ppd"}
fi
lpadmin -d PDF

#!/usr/bin/env bash
# Printer stand-in: there is no printer here, so this starts Debian's CUPS (packages cups and
# cups-filters) with one default queue, sakkaku, whose device is a file: each print lands as a PDF
# in /tmp/sakkaku-print/print.pdf, in place of the one before. Run it as root.
set -eu
out=/tmp/sakkaku-print
mkdir -p "$out"
chmod 777 "$out"
grep -q '^FileDevice Yes' /etc/cups/cups-files.conf || echo 'FileDevice Yes' >> /etc/cups/cups-files.conf
# A cupsd that was started before reads the setting only when it starts again.
if pkill -x cupsd; then sleep 2; fi
cupsd
until lpstat -r | grep -q 'is running'; do sleep 1; done
model=$(lpinfo -m | awk '/Generic PDF Printer$/ { print $1; exit }')
lpadmin -p sakkaku -E -v "file://$out/print.pdf" -m "$model" -o job-sheets=none
lpadmin -d sakkaku

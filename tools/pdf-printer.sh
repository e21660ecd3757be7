#!/usr/bin/env bash
# Starts CUPS when it isn't running and adds the cups-pdf queue "PDF", as the default printer, when
# it is missing. The registration form's "Print Registration" prints to it; cups-pdf writes the
# PDF under ~/PDF (root: /root/PDF).
set -e
if lpstat -r | grep -q "not running"; then
  cupsd
  for i in $(seq 50); do lpstat -r | grep -q "not running" || break; sleep 0.2; done
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
  lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
fi
lpadmin -d PDF

#!/usr/bin/env bash
# Installs what the program, its build and its tests need on Debian, and makes the printer: CUPS with
# a default queue "PDF" (cups-pdf) that writes each printout as a PDF file.
set -e
packages="mono-devel libmono-system-windows-forms4.0-cil libmono-sqlite4.0-cil
  sqlite3 xvfb xauth cups printer-driver-cups-pdf"
missing=$(for p in $packages; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
fi
lpstat -r 2>/dev/null | grep -q "is running" || cupsd </dev/null >/dev/null 2>&1
for i in $(seq 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

#!/bin/bash
# One-time install (root, Debian): Mono, Xvfb, and the stand-ins the programs and tests use.
# Run again after a restart: it starts CUPS with its PDF printer as the default printer.
set -e
packages="mono-complete xvfb xauth cups printer-driver-cups-pdf"
if ! dpkg -s $packages >/dev/null 2>&1; then
	apt-get update -qq
	DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $packages >/dev/null
fi
pgrep -x cupsd >/dev/null || cupsd
for try in $(seq 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF

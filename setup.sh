#!/bin/bash
# One-time install (root, Debian): Mono, Xvfb, and the stand-ins the programs and tests use.
# Run again after a restart: it starts CUPS with its PDF printer as the default printer.
set -e
packages="mono-complete xvfb xauth cups printer-driver-cups-pdf python3-aiosmtpd openssl ca-certificates-mono"
if ! dpkg -s $packages >/dev/null 2>&1; then
	apt-get update -qq
	DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $packages >/dev/null
fi
# The SMTP stand-in's certificate, for localhost, signed by a CA that this machine (and Mono) trusts.
certificates=/usr/local/share/bsunat-smtp
if [ ! -f $certificates/server.crt ]; then
	mkdir -p $certificates
	cd $certificates
	openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=BSUNAT SMTP stand-in CA" -keyout ca.key -out ca.crt 2>/dev/null
	openssl req -newkey rsa:2048 -nodes -subj "/CN=localhost" -keyout server.key -out server.csr 2>/dev/null
	printf "subjectAltName=DNS:localhost\n" > server.ext
	openssl x509 -req -in server.csr -CA ca.crt -CAkey ca.key -CAcreateserial -days 3650 -extfile server.ext -out server.crt 2>/dev/null
	cp ca.crt /usr/local/share/ca-certificates/bsunat-smtp-ca.crt
	update-ca-certificates >/dev/null 2>&1
	cd - >/dev/null
fi
# lpstat -r exits 0 either way: wait for its words, and start cupsd once no other one (say, one still ending) is left.
for try in $(seq 40); do
	LC_ALL=C lpstat -r 2>/dev/null | grep -qx "scheduler is running" && break
	pgrep -x cupsd >/dev/null || cupsd
	sleep 0.5
done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF

#!/bin/bash
# Starts the stand-ins that BSUNAT's start and its tests use (root): www.google.com, which the start's
# connection check opens, points at a local web server, and the SMTP stand-in takes the alerts.
# The SMTP stand-in's output goes to ${TMPDIR:-/tmp}/bsunat-smtp.log.
here="$(cd "$(dirname "$0")" && pwd)"
grep -q "www.google.com" /etc/hosts || echo "127.0.0.1 www.google.com" >> /etc/hosts
# Each server is started once its port does not answer and no other one (say, one still ending) is left.
for try in $(seq 50); do
	(: </dev/tcp/127.0.0.1/80) 2>/dev/null && break
	if ! pgrep -f "http.server 80 --bind 127.0.0.1" >/dev/null; then
		mkdir -p /tmp/bsunat-web
		(cd /tmp/bsunat-web && nohup /usr/bin/python3 -m http.server 80 --bind 127.0.0.1 >/dev/null 2>&1 &)
	fi
	sleep 0.2
done
for try in $(seq 50); do
	(: </dev/tcp/localhost/2525) 2>/dev/null && break
	if ! pgrep -f smtp_stub.py >/dev/null; then
		nohup /usr/bin/python3 "$here/smtp/smtp_stub.py" >"${TMPDIR:-/tmp}/bsunat-smtp.log" 2>&1 &
	fi
	sleep 0.2
done

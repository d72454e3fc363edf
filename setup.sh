#!/bin/bash
# One-time install (root, Debian): Mono, Xvfb, and the stand-ins the programs and tests use.
set -e
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null; then
	apt-get update -qq
	DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb xauth >/dev/null
fi

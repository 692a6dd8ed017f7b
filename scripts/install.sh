#!/usr/bin/env bash
# Installs what a fresh machine lacks: Mono with its FastCGI server, nginx, PostgreSQL and llvm (windres); npm comes with the machine's Node.js.
set -euo pipefail
packages="mono-runtime mono-fastcgi-server4 libmono-system-web-extensions4.0-cil nginx-light postgresql llvm-14"
missing=""
for p in $packages; do
    dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"
done
if [ -n "$missing" ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing
fi

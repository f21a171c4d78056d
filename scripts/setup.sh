#!/usr/bin/env bash
# Installs what this machine lacks to build and run PrineLia: Debian's Mono, Xvfb, cups-pdf, SQLite.
set -e
need=""
for p in mono-complete xvfb xauth cups printer-driver-cups-pdf libsqlite3-0; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi

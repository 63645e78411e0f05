#!/usr/bin/env bash
# Installs what a build and a run need: Mono, Xvfb, fonts, SQLite (Debian packages).
set -e
need=""
for p in mono-complete xvfb xauth fonts-dejavu-core libsqlite3-0 sqlite3; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y $need
fi

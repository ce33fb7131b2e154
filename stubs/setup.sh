#!/usr/bin/env bash
# Installs what the program needs on this machine (Debian packages) and starts the stand-in servers.
set -e
cd "$(dirname "$0")"
need=""
for p in mono-complete xvfb mariadb-server xdotool; do dpkg -s $p >/dev/null 2>&1 || need="$need $p"; done
if [ -n "$need" ]; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y $need
fi
bash start-db.sh
# A display for the forms when there is none.
if [ -z "$DISPLAY" ] || ! xdpyinfo >/dev/null 2>&1; then
  pgrep -f "Xvfb :99" >/dev/null || (Xvfb :99 -screen 0 1600x1000x24 >/dev/null 2>&1 &)
  sleep 1
fi

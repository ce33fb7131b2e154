#!/usr/bin/env bash
# Installs what the program needs on this machine (Debian packages) and starts the stand-in servers.
set -e
cd "$(dirname "$0")"
need=""
for p in mono-complete xvfb mariadb-server xdotool cups printer-driver-cups-pdf poppler-utils x11-utils; do dpkg -s $p >/dev/null 2>&1 || need="$need $p"; done
if [ -n "$need" ]; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y $need
fi
bash start-db.sh
bash start-mail.sh
# The printer: CUPS with a PDF queue (the PDF files land in ~/PDF, or /var/spool/cups-pdf/ANONYMOUS for anonymous jobs).
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 40); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || { lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd; lpoptions -d PDF >/dev/null; }
# A display for the forms when there is none.
if [ -z "$DISPLAY" ] || ! xdpyinfo >/dev/null 2>&1; then
  pgrep -f "Xvfb :99" >/dev/null || (Xvfb :99 -screen 0 1600x1000x24 >/dev/null 2>&1 &)
  for i in $(seq 40); do xdpyinfo -display :99 >/dev/null 2>&1 && break; sleep 0.5; done
fi

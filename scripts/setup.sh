#!/usr/bin/env bash
# Installs from Debian what the build, the tests and the program need when it is missing, and starts the
# services they use (CUPS with the cups-pdf printer as the default).
set -euo pipefail
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
command -v openbox >/dev/null || need+=(openbox)
command -v xdotool >/dev/null || need+=(xdotool)
command -v sqlite3 >/dev/null || need+=(sqlite3)
command -v cupsd >/dev/null || need+=(cups cups-client)
[ -e /usr/lib/cups/backend/cups-pdf ] || need+=(printer-driver-cups-pdf)
/usr/bin/python3 -c "import aiosmtpd, pyftpdlib" 2>/dev/null || need+=(python3-aiosmtpd python3-pyftpdlib)
command -v gcc >/dev/null || need+=(gcc libc6-dev)
command -v xdg-email >/dev/null || need+=(xdg-utils)
if [ ${#need[@]} -gt 0 ]; then
  export DEBIAN_FRONTEND=noninteractive
  apt-get update -q >/dev/null
  apt-get install -y -q --no-install-recommends "${need[@]}" >/dev/null
fi
# Mono's printing reaches printers through CUPS: a page printed here becomes a PDF file.
if ! lpstat -r 2>/dev/null | grep -q 'is running'; then
  (cupsd || /usr/sbin/cupsd) >/dev/null 2>&1 || true
  for i in $(seq 20); do lpstat -r 2>/dev/null | grep -q 'is running' && break; sleep 0.5; done
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
  lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd >/dev/null 2>&1 || true
  lpadmin -d PDF >/dev/null 2>&1 || true
fi

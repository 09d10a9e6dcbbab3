#!/usr/bin/env bash
# Builds and starts H2182MT (installing what is missing and loading the database first).
# Needs a display: run it inside an X session, or as  xvfb-run -a bash start.sh
set -euo pipefail
cd "$(dirname "$0")"
bash setup.sh
# The printer is a device: when none is set up, CUPS's virtual PDF printer stands in as the
# default printer, so that F5 and F6 work; each job lands as a PDF in ~/PDF.
start_cups() {
  pgrep -x cupsd >/dev/null || cupsd
  for _ in $(seq 20); do lpstat -r 2>/dev/null | grep -q 'scheduler is running' && break; sleep 0.5; done
}
if command -v cupsd >/dev/null; then start_cups; fi
if ! lpstat -p 2>/dev/null | grep -q '^printer'; then
  if [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf
  fi
  start_cups
  lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
  lpadmin -d PDF
fi
dotnet build src/H2182MT.vbproj -nologo -v q
cd src/bin/Debug/net48
MONO_IOMAP=all exec mono H2182MT.exe

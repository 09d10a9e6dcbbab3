#!/usr/bin/env bash
# Builds and starts H2182MT (installing what is missing and loading the database first).
# Needs a display: run it inside an X session, or as  xvfb-run -a bash start.sh
set -euo pipefail
cd "$(dirname "$0")"
bash setup.sh
dotnet build src/H2182MT.vbproj -nologo -v q
cd src/bin/Debug/net48
MONO_IOMAP=all exec mono H2182MT.exe

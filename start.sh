#!/usr/bin/env bash
# Builds the program, sets up the local database when needed and starts the main window under Mono.
set -euo pipefail
cd "$(dirname "$0")"
bash db/setup.sh
dotnet build src/BarangaySystem.vbproj -nologo -v q
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :98 -screen 0 1600x1000x24 >/dev/null 2>&1 &
  export DISPLAY=:98
  sleep 1
fi
cd bin
MONO_IOMAP=all exec mono --debug BarangaySystem.exe

#!/usr/bin/env bash
# Builds the program, sets up the local database when needed and starts the main window under Mono.
set -euo pipefail
cd "$(dirname "$0")"
bash db/setup.sh
dotnet build src/BarangaySystem.vbproj -nologo -v q
if [ -z "${DISPLAY:-}" ]; then
  displayfile=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1600x1000x24 3>"$displayfile" >/dev/null 2>&1 &
  for _ in $(seq 1 300); do
    [ -s "$displayfile" ] && break
    sleep 0.1
  done
  export DISPLAY=":$(cat "$displayfile")"
  echo "start.sh: the program runs on Xvfb display $DISPLAY"
fi
cd bin
MONO_IOMAP=all exec mono --debug BarangaySystem.exe

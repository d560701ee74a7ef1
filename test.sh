#!/usr/bin/env bash
# Builds the program and runs its tests under Mono against the local MariaDB, on Xvfb when there is no display.
set -euo pipefail
cd "$(dirname "$0")"
bash db/setup.sh
if [ -z "${DISPLAY:-}" ]; then
  # Xvfb picks a free display and writes its number once it takes connections.
  displayfile=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1600x1000x24 3>"$displayfile" >/dev/null 2>&1 &
  xvfb=$!
  trap 'kill $xvfb' EXIT
  for _ in $(seq 1 300); do
    [ -s "$displayfile" ] && break
    sleep 0.1
  done
  if [ ! -s "$displayfile" ]; then
    echo "test.sh: Xvfb did not start within 30 s" >&2
    exit 1
  fi
  export DISPLAY=":$(cat "$displayfile")"
fi
# A test that hangs fails by itself (Ui.Run); the limit here ends the run if anything else does.
MONO_IOMAP=all timeout 1800 dotnet test tests/BarangaySystem.Tests/BarangaySystem.Tests.vbproj --logger "console;verbosity=normal" "$@"

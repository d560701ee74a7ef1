#!/usr/bin/env bash
# Builds the program and runs its tests under Mono against the local MariaDB, on Xvfb when there is no display.
set -euo pipefail
cd "$(dirname "$0")"
bash db/setup.sh
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1600x1000x24 >/dev/null 2>&1 &
  trap 'kill $!' EXIT
  export DISPLAY=:97
  sleep 1
fi
MONO_IOMAP=all dotnet test tests/BarangaySystem.Tests/BarangaySystem.Tests.vbproj "$@"

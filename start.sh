#!/usr/bin/env bash
# Starts 002_PA under Mono: builds it when needed, seeds this machine's MachineGuid in Mono's file registry, lets the
# program's backslash paths work (MONO_IOMAP=all) and gives it an X display (Xvfb when none is set).
set -euo pipefail
cd "$(dirname "$0")"
bash scripts/setup.sh
[ -f 002_PA/bin/PA.exe ] || dotnet build 002_PA/src/App.vbproj -clp:NoSummary -v q
export MONO_IOMAP=all
export MONO_REGISTRY_PATH="$PWD/002_PA/registry"
bash scripts/machine-guid.sh "$MONO_REGISTRY_PATH"
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :77 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  export DISPLAY=:77
  sleep 1
fi
exec mono 002_PA/bin/PA.exe "$@"

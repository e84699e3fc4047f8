#!/usr/bin/env bash
# Starts 002_PA under Mono: builds it when needed, seeds this machine's MachineGuid in Mono's file registry, lets the
# program's backslash paths work (MONO_IOMAP=all) and gives it an X display (when none is set, Xvfb with the openbox
# window manager, which activates and focuses windows as a desktop does; both end with the program).
set -euo pipefail
cd "$(dirname "$0")"
bash scripts/setup.sh
[ -f 002_PA/bin/PA.exe ] || dotnet build 002_PA/src/App.vbproj -clp:NoSummary -v q
export MONO_IOMAP=all
export MONO_REGISTRY_PATH="$PWD/002_PA/registry"
bash scripts/machine-guid.sh "$MONO_REGISTRY_PATH"
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :77 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  xvfb=$!
  export DISPLAY=:77
  sleep 1
  openbox >/dev/null 2>&1 &
  trap "kill $! $xvfb 2>/dev/null" EXIT
fi
mono 002_PA/bin/PA.exe "$@" || rc=$?
# Log off with a restart (preference 130) ends the program and restart.exe starts it again in this process group.
while pgrep -g "$(ps -o pgid= $$ | tr -d ' ')" -f 'PA.exe|restart.exe' >/dev/null; do sleep 1; done
exit ${rc:-0}

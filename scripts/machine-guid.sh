#!/usr/bin/env bash
# Seeds HKLM\SOFTWARE\Microsoft\Cryptography\MachineGuid (this machine's id) in Mono's file registry at $1,
# the folder MONO_REGISTRY_PATH names.
set -euo pipefail
key="$1/LocalMachine/software/microsoft/cryptography"
if [ ! -f "$key/values.xml" ]; then
  mkdir -p "$key"
  id=$(cat /etc/machine-id 2>/dev/null || tr -d - < /proc/sys/kernel/random/uuid)
  guid="${id:0:8}-${id:8:4}-${id:12:4}-${id:16:4}-${id:20:12}"
  echo "<values><value name=\"MachineGuid\" type=\"string\">$guid</value></values>" > "$key/values.xml"
fi

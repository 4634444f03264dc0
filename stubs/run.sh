#!/usr/bin/env bash
# Runs a command on the stand-ins (README, "Stand-ins"): builds them and lets Mono find the driver stand-in.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
make -s -C "$root/stubs/matidesk"
export LD_LIBRARY_PATH="$root/stubs/matidesk${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
"$@"

#!/usr/bin/env bash
# Runs a command on the stand-ins (README, "Stand-ins").   Usage: stubs/run.sh FOLDER COMMAND...
# Builds them; makes the serial line COM36 in FOLDER (the folder the program runs in) with socat, with the
# S3500Link machine at its far end writing the firmware it receives to FOLDER/COM36.image; runs COMMAND with
# the driver stand-in and the modem-line library; stops what it started when COMMAND ends.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
folder=$1
shift
make -s -C "$root/stubs/matidesk"
make -s -C "$root/stubs/S3500Link"
dotnet build -nologo -v q "$root/stubs/S3500Link"
mkdir -p "$folder"
folder=$(cd "$folder" && pwd)

pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true; rm -f "$folder/COM36" "$folder/COM36.machine"' EXIT
(cd "$folder" && exec socat pty,raw,echo=0,link=COM36 pty,raw,echo=0,link=COM36.machine) &
pids+=($!)
for _ in $(seq 50); do
    [ -e "$folder/COM36" ] && [ -e "$folder/COM36.machine" ] && break
    sleep 0.1
done
export LD_PRELOAD="$root/stubs/S3500Link/libmodemlines.so"
export LD_LIBRARY_PATH="$root/stubs/matidesk${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
(cd "$folder" && exec mono "$root/stubs/S3500Link/bin/Debug/net48/S3500Link.exe" COM36.machine COM36.image) &
pids+=($!)
"$@"

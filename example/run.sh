#!/usr/bin/env bash
# Starts the example host: bash example/run.sh complaints PATIENT CASE VISIT [ORIGIN AREA COMPLAINT] | xray VISIT | visits PATIENT CASE
set -e
cd "$(dirname "$0")/.."
[ -f example/bin/Debug/net48/ExampleHost.exe ] || dotnet build ComplaintsBuilder.slnx -v q -nologo
bash stubs/start.sh
host=example/bin/Debug/net48/ExampleHost.exe
if [ -n "$DISPLAY" ]; then exec mono "$host" "$@"; else exec xvfb-run -a mono "$host" "$@"; fi

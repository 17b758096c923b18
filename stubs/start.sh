#!/usr/bin/env bash
# Builds everything, starts the SMS web service stand-in on port 8080, points the program at it
# with DorneVel.exe.config and starts the program; the stand-in stops when the program closes.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build
mono stubs/bin/Debug/net48/SmsServiceStub.exe 8080 &
STUB=$!
trap "kill $STUB" EXIT
cp stubs/DorneVel.exe.config 002_DorneVel/src/bin/Debug/net48/DorneVel.exe.config
if [ -n "${DISPLAY:-}" ]; then
    mono 002_DorneVel/src/bin/Debug/net48/DorneVel.exe
else
    xvfb-run -a mono 002_DorneVel/src/bin/Debug/net48/DorneVel.exe
fi

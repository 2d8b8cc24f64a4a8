#!/usr/bin/env bash
# Starts the program (Sub Main) on the current DISPLAY, or under Xvfb when there is none,
# with the insurer's API stand-in on 127.0.0.1.
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
dotnet build tallaLia.slnx -v q -clp:NoSummary -nologo
export MONO_IOMAP=all
export TALLALIA_NHIS_URL="${TALLALIA_NHIS_URL:-http://127.0.0.1:${NHISAPI_PORT:-8089}}"
mono stubs/NhisApi/bin/Debug/net48/NhisApi.exe &
api=$!
trap 'kill $api 2>/dev/null' EXIT
if [ -n "$DISPLAY" ]; then mono src/bin/Debug/net48/tallaLia.exe
else xvfb-run -a -s "-screen 0 1600x1000x24" mono src/bin/Debug/net48/tallaLia.exe; fi

#!/usr/bin/env bash
# Starts the program (Sub Main) on the current DISPLAY, or under Xvfb when there is none,
# with the insurer's API stand-in on 127.0.0.1.
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
dotnet build tallaLia.slnx -v q -clp:NoSummary -nologo
export MONO_IOMAP=all
export TALLALIA_NHIS_URL="${TALLALIA_NHIS_URL:-http://127.0.0.1:${NHISAPI_PORT:-8089}}"
# The stand-in needs its NHISAPI_* settings (stubs/NhisApi/README.md); without them it is not started.
if [ -n "$NHISAPI_SVC_KEY" ]; then
  (cd stubs/NhisApi && mono bin/Debug/net48/NhisApi.exe) &
  api=$!
  trap 'kill $api 2>/dev/null' EXIT
fi
if [ -n "$DISPLAY" ]; then mono src/bin/Debug/net48/tallaLia.exe
else xvfb-run -a -s "-screen 0 1920x1080x24" mono src/bin/Debug/net48/tallaLia.exe; fi

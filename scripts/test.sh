#!/usr/bin/env bash
# Installs what is missing, starts MariaDB, builds everything and runs the tests under Mono and Xvfb.
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
dotnet build tallaLia.slnx -v q -clp:NoSummary -nologo
export MONO_IOMAP=all TALLALIA_DB_NAME="${TALLALIA_DB_NAME:-hospital_test}"
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
set +e
# The screens are laid out for 1920×1080, as scripts/start.sh gives them (xvfb-run's own screen is 1280×1024).
xvfb-run -a -s "-screen 0 1920x1080x24" mono "$runner" tests/tallaLia.Tests/bin/Debug/net48/tallaLia.Tests.dll -parallel none -maxthreads 1 -noshadow | tee /tmp/tallalia-test.log
rc=${PIPESTATUS[0]}
set -e
# xunit's summary as the plain closing line: "N passed, N failed, N skipped"
awk '/Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+/ {gsub(",",""); t=$3; e=$5; f=$7; s=$9} END {if (t!="") printf "%d passed, %d failed, %d skipped\n", t-e-f-s, f+e, s}' /tmp/tallalia-test.log
exit $rc

#!/usr/bin/env bash
# Builds the program and its tests, then runs them as a new user (an empty HOME of their own)
# under Mono and a virtual display.
set -euo pipefail
cd "$(dirname "$0")/.."
export DOTNET_CLI_HOME="${DOTNET_CLI_HOME:-$HOME}"
export NUGET_PACKAGES="${NUGET_PACKAGES:-$HOME/.nuget/packages}"
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
dotnet build tests/CHEQUEEXPRESS.Tests -nologo -v q
user_home=$(mktemp -d)
log=$(mktemp)
trap 'rm -rf "$user_home" "$log"' EXIT
status=0
HOME="$user_home" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
  dotnet test tests/CHEQUEEXPRESS.Tests --no-build -nologo "$@" 2>&1 | tee "$log" || status=$?
passed=$(sed -n 's/.*Passed: *\([0-9]*\).*/\1/p' "$log" | tail -1)
failed=$(sed -n 's/.*Failed: *\([0-9]*\).*/\1/p' "$log" | tail -1)
echo "${passed:-0} passed, ${failed:-0} failed"
exit $status

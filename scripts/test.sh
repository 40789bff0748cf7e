#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, starts the stand-ins on a fresh sample
# database and runs the tests under Mono and Xvfb. Installs mono and xvfb from Debian's
# packages where they are missing.
set -euo pipefail
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb xauth >/dev/null
fi
export LANG=en_GB.UTF-8 MONO_IOMAP=all
dotnet build tests/WinnerToQnbEfinans.Tests.vbproj -nologo -v q
rm -rf stubs/data stubs/out
source scripts/stubs.sh
log=$(mktemp)
set +e
# The tests save settings: a home of their own keeps them out of the user's Mono registry.
runner="$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
HOME=$(mktemp -d) xvfb-run -a mono "$runner" \
  tests/bin/Debug/net48/WinnerToQnbEfinans.Tests.dll -parallel none 2>&1 | tee "$log"
rc=${PIPESTATUS[0]}
set -e
line=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$log" | tail -1)
read -r total errors failed skipped <<<"$(echo "$line" | tr -dc '0-9 ' | tr -s ' ')"
echo "$((${total:-0} - ${errors:-0} - ${failed:-0} - ${skipped:-0})) passed, $((${failed:-0} + ${errors:-0})) failed"
exit $rc

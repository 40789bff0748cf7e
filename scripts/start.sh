#!/usr/bin/env bash
# Builds the program and starts it with the stand-ins from stubs/ (under Xvfb where there is no
# display). Installs mono from Debian's packages where it is missing.
set -euo pipefail
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || { [ -z "${DISPLAY:-}" ] && ! command -v xvfb-run >/dev/null; }; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb xauth >/dev/null
fi
export LANG=en_GB.UTF-8 MONO_IOMAP=all
dotnet build src/WinnerToQnbEfinans.vbproj -nologo -v q
source scripts/stubs.sh
if [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/net48/WinnerToQnbEfinans.exe
else
  xvfb-run -a -s "-screen 0 1280x800x24" mono src/bin/Debug/net48/WinnerToQnbEfinans.exe
fi

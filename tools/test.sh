#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono on a virtual display, with a
# window manager so that windows can be minimised and activated.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests -c Release -nologo -v q
bash tools/pdf-printer.sh
MONO_IOMAP=all xvfb-run -a bash -c 'openbox >/dev/null 2>&1 & sleep 1; mono tests/bin/Release/net48/Ixralia.Tests.exe'

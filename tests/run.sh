#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono on a virtual X display, with the
# explorer.exe stand-in on PATH and a throw-away home folder (Mono keeps the registry there).
set -eu
cd "$(dirname "$0")/.."
dotnet build tests/LORLATOR.Tests.vbproj
export PATH="$PWD/stubs:$PATH"
HOME="$(mktemp -d)"
export HOME
cd tests/bin/Debug/net48
xvfb-run -a -s "-screen 0 1920x1080x24" mono xunit.console.exe LORLATOR.Tests.dll

#!/bin/sh
# Builds the program and its tests, then runs the tests under Xvfb with a window manager (as on a
# desktop, where windows get activated), in a throwaway HOME so the data folder, the settings and
# Mono's registry are never the user's.
set -e
cd "$(dirname "$0")/.."
dotnet build tests -nologo -v q
export HOME="$(mktemp -d)" MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1024x768x24" sh -c 'openbox >/dev/null 2>&1 & mono tests/bin/Debug/net48/AsteriskAlpha.Tests.exe'

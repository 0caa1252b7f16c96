#!/usr/bin/env bash
# Builds the program, starts its servers (services.sh) and opens the sales screen.
# Needs an X display (under Xvfb: xvfb-run -a ./start.sh).
set -eu
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/WindowsApplication1.sln" -c Release -nologo -v q
"$here/services.sh" /tmp/pointage/pointage.db
cd "$here/src/bin/Release/net48"
MONO_IOMAP=all LANG=fr_FR.UTF-8 exec mono WindowsApplication1.exe

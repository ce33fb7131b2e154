#!/usr/bin/env bash
# Starts the program: the stand-in servers, Xvfb when there is no display, then the program under Mono.
set -e
cd "$(dirname "$0")"
bash stubs/setup.sh
[ -n "$DISPLAY" ] && xdpyinfo >/dev/null 2>&1 || export DISPLAY=:99
export MONO_IOMAP=all
dotnet build src/eGRH.vbproj
mono src/bin/Debug/net48/eGRH.exe

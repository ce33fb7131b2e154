#!/usr/bin/env bash
# The README's test command: installs and starts what is needed, builds, runs the tests under Xvfb.
set -e
cd "$(dirname "$0")/.."
bash stubs/setup.sh
[ -n "$DISPLAY" ] && xdpyinfo >/dev/null 2>&1 || export DISPLAY=:99
export MONO_IOMAP=all
dotnet build tests/eGRH.Tests.vbproj
log=$(mktemp)
run() { mono tests/bin/Debug/net48/eGRH.Tests.exe 2>&1 | tee "$log"; return "${PIPESTATUS[0]}"; }
# Now and then Mono fails to open the X display as it starts; such a run is started again.
for try in 1 2 3; do
  run && exit 0
  grep -q "Could not open display" "$log" || exit 1
done
exit 1

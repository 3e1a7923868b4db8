#!/usr/bin/env bash
# Installs what is missing (Debian's packages), builds the program, its stand-ins and the tests,
# and runs the tests on a virtual X display.
set -euo pipefail
cd "$(dirname "$0")"
SUDO=; [ "$(id -u)" = 0 ] || SUDO=sudo
need=()
for p in mono-complete libgdiplus xvfb xauth; do dpkg -s "$p" >/dev/null 2>&1 || need+=("$p"); done
if [ ${#need[@]} -gt 0 ]; then
  $SUDO apt-get update
  DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y "${need[@]}"
fi
dotnet build tests/LightBoardGenie.Tests -c Release
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
# A display of the tests' own: Xvfb takes a free number itself and writes it once it is ready.
shownum=$(mktemp)
Xvfb -displayfd 3 -screen 0 2560x1600x24 -nolisten tcp 3>"$shownum" &
xvfb=$!
trap 'kill $xvfb 2>/dev/null; rm -f "$shownum"' EXIT
for _ in $(seq 100); do [ -s "$shownum" ] || ! kill -0 $xvfb 2>/dev/null && break; sleep 0.1; done
[ -s "$shownum" ] || { echo "Xvfb did not start" >&2; exit 1; }
export DISPLAY=:$(cat "$shownum")
set +e
mono "$runner" tests/LightBoardGenie.Tests/bin/Release/net48/LightBoardGenie.Tests.dll 2>&1 | grep -v '^ALSA lib' | tee /tmp/lbg-tests.log
status=${PIPESTATUS[0]}
set -e
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' /tmp/lbg-tests.log |
  while read -r total errors failed skipped; do echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"; done
exit "$status"

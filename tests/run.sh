#!/usr/bin/env bash
# Installs what is missing, builds, runs the tests under Xvfb and ends with "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v xauth >/dev/null; then
  apt-get update && apt-get install -y mono-complete xvfb xauth || exit 1
fi
dotnet build tests/Waves.Tests.vbproj -nologo -v q || exit 1
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
out=$(mktemp)
# Xvfb picks a display number that is wholly free itself (-displayfd), so a server elsewhere that holds
# the same number on another socket cannot answer in its place.
Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp 3>"$out" 2>"$out.err" &
xvfb=$!
for _ in $(seq 100); do [ -s "$out" ] && break; sleep 0.1; done
[ -s "$out" ] || { cat "$out.err"; echo "Xvfb did not start"; exit 1; }
export DISPLAY=":$(head -n 1 "$out")"
mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
  tests/bin/Debug/net48/Waves.Tests.dll -parallel none -noappdomain 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
kill "$xvfb"
line=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$out" | tail -n 1)
read -r total errors failed skipped <<<"$(echo "$line" | tr -dc '0-9 ' | tr -s ' ')"
echo "$((${total:-0} - ${errors:-0} - ${failed:-0} - ${skipped:-0})) passed, $((${failed:-0} + ${errors:-0})) failed"
[ -n "$line" ] && exit "$rc" || exit 1

#!/usr/bin/env bash
# Builds every part and runs all tests under Mono; prints "N passed, N failed".
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
XUNIT="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
dotnet build 002_PelviriaRestorer/src/PelviriaRestorer.vbproj -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
TESTS="003_GalleRio/tests/GalleRio.Tests.csproj 004_AxGalleRio/tests/AxGalleRio.Tests.csproj"
for p in $TESTS; do
  dotnet build "$p" -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
done
passed=0; failed=0
for p in $TESTS; do
  dll="$(dirname "$p")/bin/Debug/net48/$(basename "$p" .csproj).dll"
  out="$(xvfb-run -a mono "$XUNIT" "$dll" 2>&1)"; echo "$out"
  line="$(echo "$out" | grep -E 'Total: [0-9]+' | tail -1)"
  [ -z "$line" ] && { failed=$((failed+1)); continue; }
  t=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); e=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
  f=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/'); s=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
  passed=$((passed+t-f-s)); failed=$((failed+f+e))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]

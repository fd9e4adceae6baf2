#!/usr/bin/env bash
# Builds every part and runs all tests under Mono against the SQL Server stand-in, which it starts
# on 127.0.0.1,14330 with fresh Pelviria and PelviriaDemo catalogs from RenreTo/sql/Pelviria.sql.
# Prints "N passed, N failed" last.
set -u
cd "$(dirname "$0")"
ROOT="$PWD"
export MONO_IOMAP=all
XUNIT="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
TESTS="RenreTo/tests/RenreTo.Tests.vbproj PelviriaRestorer/tests/PelviriaRestorer.Tests.vbproj GalleRio/tests/GalleRio.Tests.csproj AxGalleRio/tests/AxGalleRio.Tests.csproj"
fail_build() { echo "build failed: $1"; echo "0 passed, 1 failed"; exit 1; }
dotnet build stubs/SqlServer/SqlServer.csproj -nologo -v q || fail_build stubs/SqlServer
dotnet build PelviriaRestorer/src/PelviriaRestorer.vbproj -nologo -v q || fail_build PelviriaRestorer
dotnet build AxGalleRio/example/EditorExample.csproj -nologo -v q || fail_build EditorExample
dotnet build RenreTo/example/RenreToExample.vbproj -nologo -v q || fail_build RenreToExample
for p in $TESTS; do dotnet build "$p" -nologo -v q || fail_build "$p"; done

rm -rf run/test && mkdir -p run/test/registry
export MONO_REGISTRY_PATH="$ROOT/run/test/registry"
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 14330 --data run/test/sql \
  --script Pelviria=RenreTo/sql/Pelviria.sql --script PelviriaDemo=RenreTo/sql/Pelviria.sql > run/test/sqlserver.log 2>&1 &
SERVER=$!
trap 'kill $SERVER 2>/dev/null' EXIT
for i in $(seq 1 60); do grep -q listening run/test/sqlserver.log && break; sleep 0.5; done
grep -q listening run/test/sqlserver.log || { cat run/test/sqlserver.log; fail_build "SQL Server stand-in"; }

passed=0; failed=0
for p in $TESTS; do
  name="$(basename "$p")"; name="${name%.*}"
  out="$(xvfb-run -a mono "$XUNIT" "$(dirname "$p")/bin/Debug/net48/$name.dll" 2>&1)"; echo "$out"
  line="$(echo "$out" | grep -E 'Total: [0-9]+' | tail -1)"
  [ -z "$line" ] && { failed=$((failed+1)); continue; }
  t=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); e=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
  f=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/'); s=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
  passed=$((passed+t-f-s)); failed=$((failed+f+e))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]

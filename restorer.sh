#!/usr/bin/env bash
# Starts the SQL Server stand-in (127.0.0.1,14330, data in run/sql; the Pelviria and PelviriaDemo
# catalogs are created from the schema script on the first start) and then the restorer, with a registry of its own in
# run/registry. The first start shows the database settings dialog: enter 127.0.0.1,14330,
# Pelviria and any user name and password.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all MONO_REGISTRY_PATH="$PWD/run/registry"
dotnet build stubs/SqlServer/SqlServer.csproj -nologo -v q || exit 1
dotnet build PelviriaRestorer/src/PelviriaRestorer.vbproj -nologo -v q || exit 1
mkdir -p run/registry
SCRIPT=""
for c in Pelviria PelviriaDemo; do
  [ -f run/sql/Data/$c.mdf ] || SCRIPT="$SCRIPT --script $c=RenreTo/sql/Pelviria.sql"
done
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 14330 --data run/sql $SCRIPT > run/sqlserver.log 2>&1 &
SERVER=$!
trap 'kill $SERVER 2>/dev/null' EXIT
for i in $(seq 1 60); do grep -q listening run/sqlserver.log && break; sleep 0.5; done
mono PelviriaRestorer/src/bin/Debug/net48/PelviriaRestorer.exe

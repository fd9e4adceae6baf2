#!/usr/bin/env bash
# Runs the RenreTo example against the SQL Server stand-in: a fresh Pelviria catalog from the schema
# script on 127.0.0.1,14330, and the connection settings written into a registry of the run's own.
set -u
cd "$(dirname "$0")/../.."
dotnet build stubs/SqlServer/SqlServer.csproj -nologo -v q || exit 1
dotnet build RenreTo/example/RenreToExample.vbproj -nologo -v q || exit 1
rm -rf run/example && mkdir -p run/example/registry/LocalMachine/software/pelviria/v3.x
cat > run/example/registry/LocalMachine/software/pelviria/v3.x/values.xml <<'XML'
<values>
<value name="ServerName" type="string">127.0.0.1,14330</value>
<value name="DatabaseName" type="string">Pelviria</value>
<value name="Username" type="string">sa</value>
<value name="Password" type="string">pelviria</value>
</values>
XML
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 14330 --data run/example/sql \
  --script Pelviria=RenreTo/sql/Pelviria.sql > run/example/sqlserver.log 2>&1 &
SERVER=$!
trap 'kill $SERVER 2>/dev/null' EXIT
for i in $(seq 1 60); do grep -q listening run/example/sqlserver.log && break; sleep 0.5; done
MONO_IOMAP=all MONO_REGISTRY_PATH="$PWD/run/example/registry" mono RenreTo/example/bin/Debug/net48/RenreToExample.exe

#!/bin/bash
# Runs a command while the SQL Server stand-in (SqlServer.vb) serves Cottages.sql on 127.0.0.1,1433, and stops the
# stand-in when the command ends, keeping the command's exit code.
root="$(cd "$(dirname "$0")/../.." && pwd)"
dotnet build -nologo -v q "$root/stubs/SqlServer/SqlServer.vbproj" || exit 1
mono "$root/stubs/SqlServer/bin/Debug/net48/SqlServer.exe" 1433 "$root/SeldaRio/Cottages.sql" &
server=$!
trap 'kill $server' EXIT
for i in $(seq 100); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
"$@"

#!/usr/bin/env bash
# Builds everything, starts the SQL Server stand-in on a fresh data folder with both schemas,
# runs every test project, stops the stand-in; fails when a test fails.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build WindowsApplication1.slnx
data=$(mktemp -d)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll "$data" \
    001_WindowsApplication1/src/Database.sql 002_WindowsApplication1/src/project_Data.sql &
server=$!
trap 'kill $server; rm -rf "$data"' EXIT
for _ in $(seq 100); do
    (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break
    sleep 0.2
done
dotnet test WindowsApplication1.slnx --no-build

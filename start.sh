#!/usr/bin/env bash
# Starts drabeDex: builds it, starts the SQL Server stand-in (stubs/SqlServerStandIn) on
# 127.0.0.1:14330 with the database drabeDex.db unless one is listening there already, then
# opens the start window.
set -e
cd "$(dirname "$0")"
dotnet build -c Release -v q src/drabeDex.vbproj
dotnet build -c Release -v q stubs/SqlServerStandIn/SqlServerStandIn.vbproj
if ! (exec 3<> /dev/tcp/127.0.0.1/14330) 2> /dev/null; then
    mono stubs/SqlServerStandIn/bin/Release/net48/SqlServerStandIn.exe 14330 drabeDex.db src/drabeDex.sql &
    for i in $(seq 1 40); do (exec 3<> /dev/tcp/127.0.0.1/14330) 2> /dev/null && break; sleep 0.5; done
fi
exec mono src/bin/Release/net48/drabeDex.exe

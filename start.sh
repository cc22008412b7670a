#!/usr/bin/env bash
# Starts the program under Mono. The SQL Server stand-in is started first (database file
# ~/.ixleren/IXLEREN.db, created from the schema script on first use) when nothing listens on its port.
set -euo pipefail
cd "$(dirname "$0")"
[ -f bin/IxleRen.exe ] || dotnet build IxleRen.slnx -nologo -v q
if ! (exec 3<>/dev/tcp/127.0.0.1/14333) 2>/dev/null; then
  mkdir -p ~/.ixleren
  nohup dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 14333 --db ~/.ixleren/IXLEREN.db \
    --schema 002_IxleRen/src/IXLEREN.sql > ~/.ixleren/sqlserver.log 2>&1 &
  for _ in $(seq 1 150); do grep -q ready ~/.ixleren/sqlserver.log && break; sleep 0.2; done
fi
mkdir -p "$HOME/.config"
MONO_IOMAP=all exec mono bin/IxleRen.exe "$@"

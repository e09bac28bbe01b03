#!/usr/bin/env bash
# Starts SQL Server's stand-in (stubs/SqlServer, database file locadora.db here) unless it is
# listening already, then locadoraDVD under Mono. Needs an X display in DISPLAY.
set -e
cd "$(dirname "$0")"
listening() { (exec 3<>/dev/tcp/localhost/14330) 2>/dev/null; }
dotnet build src/locadoraDVD.vbproj -nologo -v q
if ! listening; then
  dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
  nohup dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll locadora.db 14330 > sqlserver.log 2>&1 &
  for _ in $(seq 100); do listening && break; sleep 0.2; done
fi
exec mono src/bin/Debug/net48/locadoraDVD.exe

#!/usr/bin/env bash
# Builds and starts the clinic program under X with the stand-ins it needs (see README.md):
# the Windows registry values, and the SQL Server stand-in on 127.0.0.1:1433 when none is running.
set -e
cd "$(dirname "$0")"
for project in src/clinicsystem.vbproj stubs/SqlServer/SqlServer.vbproj stubs/WindowsRegistry/WindowsRegistry.vbproj; do
    dotnet build "$project" -nologo -v q
done
mono stubs/WindowsRegistry/bin/WindowsRegistry.exe
if ! (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null; then
    mkdir -p "$HOME/.clinic_system"
    nohup dotnet stubs/SqlServer/bin/SqlServer.dll 1433 "$HOME/.clinic_system/clinicDatabase.db" \
        src/Database/clinicDatabase.sql > "$HOME/.clinic_system/sqlserver.log" 2>&1 &
    for i in $(seq 60); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 1; done
fi
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then
    exec mono src/bin/clinic_system.exe
else
    exec xvfb-run -a mono src/bin/clinic_system.exe
fi

#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests under Xvfb against a SQL
# Server stand-in on 127.0.0.1 (port 14330, or CLINIC_TEST_PORT) with a new database.
set -e
cd "$(dirname "$0")/.."
for project in tests/clinicsystem.Tests/clinicsystem.Tests.vbproj stubs/SqlServer/SqlServer.vbproj stubs/WindowsRegistry/WindowsRegistry.vbproj; do
    dotnet build "$project" -nologo -v q
done
mono stubs/WindowsRegistry/bin/WindowsRegistry.exe
port=${CLINIC_TEST_PORT:-14330}
data=$(mktemp -d)
dotnet stubs/SqlServer/bin/SqlServer.dll $port "$data/clinicDatabase.db" src/Database/clinicDatabase.sql > "$data/sqlserver.log" 2>&1 &
server=$!
trap 'kill $server; rm -rf "$data"' EXIT
for i in $(seq 60); do (echo > /dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 1; done
export CLINIC_TEST_PORT=$port MONO_IOMAP=all
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/clinicsystem.Tests/bin/clinicsystem.Tests.dll -parallel none

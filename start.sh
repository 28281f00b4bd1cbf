#!/usr/bin/env bash
# Builds, starts the SQL Server stand-in on 127.0.0.1:14330 with the schema (data in ./data), then
# ElnoTix under Mono (needs an X display: a desktop, or Xvfb with DISPLAY set).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build ElnoTix.slnx -nologo -v q
mkdir -p data
schema=src/Sql/ElnoTix.sql
[ -e data/ELNOTIX.db ] && schema=""
mono stubs/SqlServer/bin/Debug/net48/SqlServerStub.exe 14330 data $schema &
server=$!
trap 'kill $server' EXIT
sleep 2
cd src/bin/Debug/net48 && MONO_IOMAP=all mono ElnoTix.exe

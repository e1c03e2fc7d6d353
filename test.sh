#!/usr/bin/env bash
# Builds everything, starts the program with the tests' own rows loaded beside db/, and runs all
# the tests under Mono.
set -euo pipefail
cd "$(dirname "$0")"
./start.sh tests/rows.sql
dotnet build -nologo -v q tests/FennorenBillTransaction.Tests.vbproj
mono "$(dotnet nuget locals global-packages --list | sed "s/^global-packages: //")xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/net48/FennorenBillTransaction.Tests.dll

#!/usr/bin/env bash
# Builds everything and runs all tests under Mono on the local PostgreSQL database.
set -euo pipefail
cd "$(dirname "$0")"
db/prepare.sh
dotnet build tests -nologo -v q
dotnet build example -nologo -v q
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/bin/Debug/net48/FennorenInternalSalesTransaction.Tests.dll

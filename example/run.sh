#!/usr/bin/env bash
# Prints a bill through the plug-in as the host program would, as plain text. With no arguments it
# prints the sample bill A42 of 2026-12-16 at store 101; otherwise give
# STORECODE yyyy-MM-dd SERIES NUMBER.
set -euo pipefail
cd "$(dirname "$0")"
../db/prepare.sh
PGPASSWORD=shopaid psql -h localhost -U shopaid -d shopaid -v ON_ERROR_STOP=1 -q -f sample.sql
dotnet build -nologo -v q
if [ $# -eq 0 ]; then set -- 101 2026-12-16 A 42; fi
mono bin/Debug/net48/PrintBill.exe "$@"

#!/usr/bin/env bash
# Starts the program: builds it, starts MariaDB (loading the schema on first use) and runs it
# under Mono. Without a DISPLAY it runs under xvfb-run.
set -e
cd "$(dirname "$0")"
dotnet build 002_HRManagement/src -nologo -v q
bash 002_HRManagement/db/db.sh
export LANG=C.UTF-8 MONO_IOMAP=all
exe=002_HRManagement/src/bin/Debug/net48/HRManagement.exe
if [ -n "${DISPLAY:-}" ]; then exec mono "$exe"; else exec xvfb-run -a mono "$exe"; fi

#!/bin/bash
# Starts JALTETRA: builds it if needed, starts the SQL Server stand-in with db/, then the program
# under mono (on $DISPLAY, or under Xvfb when there is none).
set -e
source "$(dirname "$0")/scripts/env.sh"
cd "$ROOT"
[ -f src/bin/Debug/JALTETRA.exe ] && [ -f "$SQL_EXE" ] || dotnet build JALTETRA.sln -v q
add_hosts
start_sql
office_tz
trap stop_sql EXIT
cd src/bin/Debug
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then mono JALTETRA.exe; else xvfb-run -a -s "-screen 0 1280x1024x24" mono JALTETRA.exe; fi

#!/bin/bash
# The README's test command: builds everything, starts the SQL Server stand-in on a fresh data
# folder and runs the xunit tests under mono and Xvfb.
set -e
source "$(dirname "$0")/env.sh"
cd "$ROOT"
dotnet build JALTETRA.sln -v q -nologo
add_hosts
rm -rf "$ROOT/.data"
start_sql
trap stop_sql EXIT
RUNNER="$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472)/xunit.console.exe"
cd tests/bin/Debug
rc=0
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$RUNNER" JALTETRA.Tests.dll -parallel none -noshadow -xml "$ROOT/.data/results.xml" || rc=$?
python3 -c "import sys,xml.etree.ElementTree as E; a=E.parse(sys.argv[1]).getroot().find('assembly'); print('%s passed, %s failed, %s skipped' % (a.get('passed'), int(a.get('failed'))+int(a.get('errors')), a.get('skipped')))" "$ROOT/.data/results.xml"
exit $rc

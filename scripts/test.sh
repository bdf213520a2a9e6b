#!/bin/bash
# The README's test command: builds everything, starts the SQL Server stand-in on a fresh data
# folder and runs the xunit tests under mono and Xvfb. Arguments go to the xunit runner (e.g.
# -class JALTETRA.Tests.StartTests); SQL_PORT and DATA_DIR put the stand-in on another port and folder.
set -e
source "$(dirname "$0")/env.sh"
cd "$ROOT"
dotnet build JALTETRA.sln -v q -nologo
add_hosts
rm -rf "$DATA_DIR"
export JALTETRA_SQL_PORT="$SQL_PORT"
start_sql
trap stop_sql EXIT
RUNNER="$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472)/xunit.console.exe"
cd tests/bin/Debug
rc=0
MONO_IOMAP=all timeout "${TEST_TIMEOUT:-2400}" xvfb-run -a -s "-screen 0 1280x1024x24" mono "$RUNNER" JALTETRA.Tests.dll -parallel none -noshadow -noappdomain -xml "$DATA_DIR/results.xml" "$@" || rc=$?
python3 -c "import sys,xml.etree.ElementTree as E; a=E.parse(sys.argv[1]).getroot().find('assembly'); print('%s passed, %s failed, %s skipped' % (a.get('passed'), int(a.get('failed'))+int(a.get('errors')), a.get('skipped')))" "$DATA_DIR/results.xml"
exit $rc

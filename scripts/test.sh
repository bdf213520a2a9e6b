#!/bin/bash
# The README's test command: builds everything, starts the SQL Server stand-in on a fresh data
# folder and runs the xunit tests under mono and Xvfb. Arguments go to the xunit runner (e.g.
# -class JALTETRA.Tests.StartTests); SQL_PORT and DATA_DIR put the stand-in on another port and folder.
set -e
source "$(dirname "$0")/env.sh"
cd "$ROOT"
dotnet build JALTETRA.sln -v q -nologo
add_hosts
export JALTETRA_SQL_PORT="$SQL_PORT"
trap stop_sql EXIT
RUNNER="$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472)/xunit.console.exe"
cd tests/bin/Debug
# The verdict is the runner's results file: mono may crash while closing WinForms after the run,
# and now and then at its start; a run that left no results is tried once more.
for attempt in 1 2; do
  stop_sql; rm -rf "$DATA_DIR"; start_sql
  MONO_IOMAP=all timeout "${TEST_TIMEOUT:-2400}" xvfb-run -a -s "-screen 0 1280x1024x24" mono "$RUNNER" JALTETRA.Tests.dll -parallel none -noshadow -noappdomain -xml "$DATA_DIR/results.xml" "$@" || true
  [ -s "$DATA_DIR/results.xml" ] && break
done
stop_sql
python3 -c "
import sys, xml.etree.ElementTree as E
a = E.parse(sys.argv[1]).getroot().find('assembly')
failed = int(a.get('failed')) + int(a.get('errors'))
print('%s passed, %d failed, %s skipped' % (a.get('passed'), failed, a.get('skipped')))
sys.exit(1 if failed or int(a.get('total')) == 0 else 0)" "$DATA_DIR/results.xml"

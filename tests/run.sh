#!/bin/bash
# Builds the program and its tests, starts the SQL Server stand-in on a fresh database made from
# db/MIBENIA.sql, runs the tests under Mono on a virtual display and prints "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
ROOT=$PWD
PORT=${TEST_PORT:-14340}
dotnet build -c Release stubs/SqlServer/SqlServer.vbproj -v q -nologo
dotnet build -c Release tests/MIBENIA.Tests.vbproj -v q -nologo
mkdir -p tests/out
rm -f tests/out/results.xml
sed -i "s/127.0.0.1,[0-9]*/127.0.0.1,$PORT/" tests/bin/Release/net48/MIBENIA.Tests.dll.config
dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll --port $PORT --db tests/out/test.db --script db/MIBENIA.sql --reset > tests/out/sqlserver.log 2>&1 &
SERVER=$!
trap 'kill $SERVER 2>/dev/null || true' EXIT
for i in $(seq 1 300); do grep -q ready tests/out/sqlserver.log && break; sleep 0.2; done
grep -q ready tests/out/sqlserver.log || { cat tests/out/sqlserver.log; exit 1; }
PACKAGES=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")
RUNNER="$PACKAGES/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
set +e
MONO_IOMAP=all timeout 1500 xvfb-run -a -s "-screen 0 1280x800x24" mono "$RUNNER" tests/bin/Release/net48/MIBENIA.Tests.dll -noshadow -verbose -xml tests/out/results.xml | tee tests/out/console.txt
set -e
python3 - <<'PY'
import xml.etree.ElementTree as ET, sys
try:
    a = ET.parse('tests/out/results.xml').getroot().find('assembly')
    passed, failed = int(a.get('passed')), int(a.get('failed')) + int(a.get('errors', 0))
except Exception:
    passed, failed = 0, 1
print(f'{passed} passed, {failed} failed')
sys.exit(1 if failed else 0)
PY

#!/usr/bin/env bash
# Builds everything and runs all tests: the SQL Server stand-in is started on a fresh database file
# for the run and stopped afterwards; the tests run under Mono, their windows under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build IxleRen.slnx -nologo -v q
work=$(mktemp -d)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 14333 --db "$work/IXLEREN.db" \
  --schema 002_IxleRen/src/IXLEREN.sql > "$work/sqlserver.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null || true' EXIT
for _ in $(seq 1 150); do grep -q ready "$work/sqlserver.log" && break; sleep 0.2; done
export MONO_IOMAP=all
# The program keeps its working copies of documents in the application data folder.
mkdir -p "$HOME/.config"
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
status=0
timeout 1800 xvfb-run -a -s "-screen 0 1600x1000x24" mono "$runner" tests/*/bin/Debug/net48/*.Tests.dll \
  -noshadow -xml "$work/results.xml" || status=$?
python3 - "$work/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
runs = ET.parse(sys.argv[1]).getroot().findall("assembly")
print(f"{sum(int(a.get('passed')) for a in runs)} passed, {sum(int(a.get('failed')) for a in runs)} failed, {sum(int(a.get('skipped')) for a in runs)} skipped")
PY
exit $status

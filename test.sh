#!/usr/bin/env bash
# Builds everything, starts the SQL Server stand-in on a fresh database, and runs the tests
# under Mono on a virtual display. PORT picks the stand-in's port (1433); arguments go to the
# xunit console runner (e.g. -class DocX.Tests.LoginTests).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/DocX.Tests/DocX.Tests.vbproj -nologo -v q
dotnet build tests/Peduc.Tests/Peduc.Tests.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
port=${PORT:-1433}
data=$(mktemp -d)
sed -i "s/127.0.0.1,[0-9]*;/127.0.0.1,$port;/" tests/*/bin/Debug/net48/*.Tests.dll.config
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port "$port" --data "$data" --user docx --password DocX-Stand1n \
  --init DocX=src/Schema/DocX.sql --init PEDUC=peduc/Schema/PEDUC.sql > "$data/server.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null; rm -rf "$data"' EXIT
for _ in $(seq 1 100); do grep -q listening "$data/server.log" && break; sleep 0.2; done
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472)/xunit.console.exe
export MONO_IOMAP=all
# One domain for all tests (-noappdomain): Mono's unloading of a test domain can crash or hang on
# forms and pooled connections left to the finalizer. It can still hang at exit, after the results
# are written, so the runner is stopped once they are there.
setsid timeout 1500 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/DocX.Tests/bin/Debug/net48/DocX.Tests.dll tests/Peduc.Tests/bin/Debug/net48/Peduc.Tests.dll -noshadow -noappdomain -xml "$data/results.xml" "$@" > "$data/out.txt" 2>&1 &
tests=$!
while kill -0 $tests 2>/dev/null && [ ! -s "$data/results.xml" ]; do sleep 1; done
for _ in $(seq 1 10); do kill -0 $tests 2>/dev/null && sleep 1; done
kill -- -$tests 2>/dev/null || true
cat "$data/out.txt"
python3 - "$data/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
runs = ET.parse(sys.argv[1]).getroot().findall('assembly')
n = lambda k: sum(int(a.get(k, 0)) for a in runs)
print(f"{n('passed')} passed, {n('failed') + n('errors')} failed, {n('skipped')} skipped")
sys.exit(0 if n('failed') + n('errors') == 0 and n('total') > 0 else 1)
PY

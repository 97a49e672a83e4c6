#!/usr/bin/env bash
# Builds the program, starts the SQL Server stand-in (data kept in ./data) unless one is already
# listening, then runs the program under Mono: on $DISPLAY if there is one, else on Xvfb.
# `./start.sh peduc` runs the PEDUC part (Form1) instead.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/DocX.vbproj -nologo -v q
dotnet build peduc/Peduc.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
mkdir -p data
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 1433 --data data --user docx --password DocX-Stand1n \
    --init DocX=src/Schema/DocX.sql --init PEDUC=peduc/Schema/PEDUC.sql > data/server.log 2>&1 &
  trap 'kill $! 2>/dev/null' EXIT
  for _ in $(seq 1 100); do grep -q listening data/server.log && break; sleep 0.2; done
fi
exe=src/bin/Debug/net48/DocX.exe
[ "${1:-}" = peduc ] && exe=peduc/bin/Debug/net48/Peduc.exe
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then mono "$exe"; else xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe"; fi

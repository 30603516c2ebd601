#!/usr/bin/env bash
# Starts (idempotently) what the program and the tests need on this machine: Xvfb, MariaDB with the
# database (tools/db.sh), the SQL Server stand-in (stubs/SqlServer, 127.0.0.1:1433) and the web service
# stand-in (stubs/PribetiaWebService, 127.0.0.1:8085).  "stop" ends them.  Logs go to /tmp/ralritec-*.log.
set -euo pipefail
cd "$(dirname "$0")/.."
cmd="${1:-start}"
export DISPLAY="${DISPLAY:-:99}"
if [ "$cmd" = stop ]; then
  pkill -f 'stubs/SqlServer/bin' || true
  pkill -f 'PribetiaWebServiceStandIn' || true
  bash tools/db.sh stop >/dev/null 2>&1 || true
  exit 0
fi
if ! xdpyinfo -display "$DISPLAY" >/dev/null 2>&1; then
  (Xvfb "$DISPLAY" -screen 0 1280x1024x24 >/dev/null 2>&1 &); sleep 1
fi
bash tools/db.sh start
wait_port() { for _ in $(seq 1 100); do (echo >"/dev/tcp/127.0.0.1/$1") 2>/dev/null && return 0; sleep 0.2; done; echo "services: nothing answers on port $1" >&2; return 1; }
up() { (echo >"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
if ! up 1433; then
  (nohup dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 1433 127.0.0.1 3306 >/tmp/ralritec-sqlserver.log 2>&1 &)
fi
wait_port 1433
if ! up 8085; then
  (nohup dotnet stubs/PribetiaWebService/bin/Debug/net10.0/PribetiaWebServiceStandIn.dll 8085 /tmp/ralritec-ws >/tmp/ralritec-ws.log 2>&1 &)
fi
wait_port 8085

#!/usr/bin/env bash
# Starts (idempotently) what the program and the tests need on this machine: Xvfb, MariaDB with the
# database, the SQL Server stand-in and the web service stand-in.  "stop" ends them.
set -euo pipefail
cd "$(dirname "$0")/.."
cmd="${1:-start}"
export DISPLAY="${DISPLAY:-:99}"
if [ "$cmd" = stop ]; then
  pkill -f 'SqlServerStandIn' || true; pkill -f 'PribetiaWebServiceStandIn' || true
  [ -f tools/db.sh ] && bash tools/db.sh stop || true
  exit 0
fi
if ! xdpyinfo -display "$DISPLAY" >/dev/null 2>&1; then
  (Xvfb "$DISPLAY" -screen 0 1280x1024x24 >/dev/null 2>&1 &); sleep 1
fi

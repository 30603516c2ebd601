#!/usr/bin/env bash
# Starts the services the program needs (tools/services.sh) and then RalriTec.exe from out/ (build first:
# bash tools/build.sh).  DISPLAY defaults to the Xvfb display :99 that tools/services.sh starts.
set -euo pipefail
cd "$(dirname "$0")/.."
export DISPLAY="${DISPLAY:-:99}" MONO_IOMAP=all
bash tools/services.sh start
cd out && exec mono RalriTec.exe "$@"   # from its folder, as a shortcut starts it

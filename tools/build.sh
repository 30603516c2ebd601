#!/usr/bin/env bash
# Builds the five parts and the stand-ins into out/ (laid out as installed), and the tests.
set -euo pipefail
cd "$(dirname "$0")/.."
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
for p in \
  stubs/PribetiaWebService/PribetiaWebServiceStandIn.vbproj \
  005_SetDatabaseServer/src/SetDatabaseServer.vbproj \
  tests/RalriTec.Tests/RalriTec.Tests.vbproj; do
  dotnet build "$p" -nologo -v q -clp:ErrorsOnly
done

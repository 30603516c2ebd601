#!/usr/bin/env bash
# Builds the five parts, the stand-ins (stubs/) and the tests. The parts go into out/, laid out as installed.
set -euo pipefail
cd "$(dirname "$0")/.."
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
dotnet build RalriTec.slnx -nologo -v q -clp:ErrorsOnly

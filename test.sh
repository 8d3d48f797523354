#!/usr/bin/env bash
# Builds everything (engine, DevExpress stand-in, program) and runs all tests under Mono and Xvfb,
# in the Dutch comma-decimal culture the program runs in.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build -nologo -v q braretia.Eng.Hol/tests/braretiaEngHol.Tests.vbproj
dotnet build -nologo -v q CaldeTec/tests/CaldeTec.Tests.csproj
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net462/xunit.console.exe"
LANG=nl_NL.UTF-8 MONO_IOMAP=all xvfb-run -a mono "$runner" \
  braretia.Eng.Hol/tests/bin/Debug/net48/braretiaEngHol.Tests.dll \
  CaldeTec/tests/bin/Debug/net48/CaldeTec.Tests.dll

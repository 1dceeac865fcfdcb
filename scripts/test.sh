#!/bin/bash
# Builds everything and runs all tests: bash scripts/test.sh
set -e
source "$(dirname "$0")/env.sh"
cd "$ROOT"
dotnet build elveNix.slnx -nologo -v q -clp:ErrorsOnly
# A run that hangs (a window waiting for an answer) ends after 30 minutes instead of holding CI.
timeout 1800 mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe bin/elveNix.Tests.dll -noshadow -parallel none "$@"

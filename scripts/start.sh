#!/bin/bash
# Starts the program through the host stand-in: bash scripts/start.sh <ShowMethod> <userId>
set -e
source "$(dirname "$0")/env.sh"
cd "$ROOT"
[ -f bin/host.exe ] || dotnet build elveNix.slnx -nologo -v q -clp:ErrorsOnly
exec mono bin/host.exe "$@"

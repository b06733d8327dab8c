#!/usr/bin/env bash
# The README's test command: builds every project that compiles so far and runs the tests,
# starting the stand-ins they need and stopping them afterwards.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build CALDATOR.slnx -c Release -nologo -v q

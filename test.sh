#!/bin/bash
# Builds the program and runs all tests (under Mono, in a virtual display), with the stand-ins
# and a fresh company database started first.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
bash tools/start-standins.sh velvezo_test
xvfb-run -a dotnet test tests/VelveZo.Tests/VelveZo.Tests.vbproj --logger "console;verbosity=normal"

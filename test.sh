#!/bin/bash
# Builds the program and runs all tests (under Mono, in a virtual display), with the stand-ins
# and a fresh company database started first.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
bash tools/start-standins.sh velvezo_test
# The program runs in the Polish culture of its users (Mono takes it from LANG); the test
# runner's own messages stay in English.
LANG=pl_PL.UTF-8 DOTNET_CLI_UI_LANGUAGE=en xvfb-run -a dotnet test tests/VelveZo.Tests/VelveZo.Tests.vbproj --logger "console;verbosity=normal"

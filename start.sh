#!/bin/bash
# Starts the stand-ins and VelveZo: on a desktop in its own window, elsewhere under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
bash tools/start-standins.sh
dotnet build src/VelveZo.vbproj -c Release -o out -v q -nologo
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then mono out/VelveZo.exe; else xvfb-run -a mono out/VelveZo.exe; fi

#!/bin/bash
# Starts the stand-ins and VelveZo: on a desktop in its own window, elsewhere under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
bash tools/start-standins.sh
dotnet build src/VelveZo.vbproj -c Release -o out -v q -nologo
export MONO_IOMAP=all
# in the Polish culture of its users (Mono takes it from LANG)
if [ -n "${DISPLAY:-}" ]; then LANG=pl_PL.UTF-8 mono out/VelveZo.exe; else LANG=pl_PL.UTF-8 xvfb-run -a mono out/VelveZo.exe; fi

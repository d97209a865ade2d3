#!/usr/bin/env bash
# Builds ArduCenter and starts it under Mono; with DISPLAY unset it starts Xvfb first.
set -euo pipefail
cd "$(dirname "$0")"
source .ci/display.sh
dotnet build src/GUIArduino.vbproj -nologo -v q
cd src/bin/Debug/net48
exec mono GUIArduino.exe

#!/usr/bin/env bash
# Builds ArduCenter, starts the board stand-in with the options given (mode=1|2|3, board=, version=,
# temp=, ohm=, volt=, cap=, foreign, port=; see stubs/Board/Board.vb) on /dev/ttyACM0, then the
# program through the launcher with the modem-line ioctl stand-in preloaded. With DISPLAY unset it
# starts Xvfb and openbox first.
set -euo pipefail
cd "$(dirname "$0")"
source .ci/display.sh
dotnet build stubs/Board/Board.vbproj -nologo -v q
dotnet build stubs/Launcher/Launcher.vbproj -nologo -v q
mono stubs/Board/bin/Debug/net48/Board.exe "$@" &
board=$!
trap 'kill $board' EXIT
cd stubs/Launcher/bin/Debug/net48
LD_PRELOAD="$PWD/libptyioctl.so" mono Launcher.exe

#!/usr/bin/env bash
# Builds LineWin and the stand-in cloud server, starts the server, then LineWin (under Xvfb when there is no display).
# Arguments go to the server, e.g. ./start.sh --seed FOLDER
set -euo pipefail
cd "$(dirname "$0")"
# The program builds day-first dates ("31/12/" & year) and reads them with the current culture: a day-first culture (Mono reads LC_ALL, then LANG).
export LANG=en_GB.UTF-8 LC_ALL=en_GB.UTF-8
dotnet build src/LineWin.vbproj -nologo -v q -clp:NoSummary
dotnet build stubs/CloudServer/CloudServer.vbproj -nologo -v q -clp:NoSummary
mono stubs/CloudServer/bin/Debug/CloudServer.exe "$@" &
server=$!
trap 'kill $server 2>/dev/null' EXIT
sleep 2
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/LineWin.exe
else
  xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/Debug/LineWin.exe
fi

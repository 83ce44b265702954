#!/usr/bin/env bash
# Builds LineWin and the stand-in cloud server, starts the server, then LineWin (under Xvfb when there is no display).
# Arguments go to the server, e.g. ./start.sh --seed FOLDER
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/LineWin.vbproj -nologo -v q -clp:NoSummary
dotnet build stubs/CloudServer/CloudServer.vbproj -nologo -v q -clp:NoSummary
mono stubs/CloudServer/bin/Debug/CloudServer.exe "$@" &
server=$!
trap 'kill $server 2>/dev/null' EXIT
sleep 2
export MONO_IOMAP=all
# Mono compiles a custom XML serializer for a service's messages on a worker thread after 50 uses; that compile
# crashed the process now and then (seen in test runs): the interpreted serializer is used throughout.
export MONO_XMLSERIALIZER_THS=no
if [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/LineWin.exe
else
  xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/Debug/LineWin.exe
fi

#!/usr/bin/env bash
# Builds and starts the program with the signal-server stand-in on 127.0.0.1:8080 (see README).
set -e
cd "$(dirname "$0")"
dotnet build src/BelroVex.vbproj -nologo -v q
dotnet build stubs/SignalServer/SignalServer.vbproj -nologo -v q
dotnet stubs/SignalServer/bin/Debug/net10.0/SignalServer.dll 8080 stubs/SignalServer/version.txt &
server=$!
trap 'kill $server' EXIT
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
    mono "src/bin/Debug/策略贏家CT上傳機.exe"
else
    xvfb-run -a mono "src/bin/Debug/策略贏家CT上傳機.exe"
fi

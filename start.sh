#!/usr/bin/env bash
# Starts the stand-in back end with its sample data on port 8085 (the address in My.Settings),
# then the program; the back end ends when the program does. Run it on an X display, for
# example: xvfb-run -a ./start.sh, or ./start.sh on a desktop.
set -u
cd "$(dirname "$0")"
dotnet build stubs/SolvaraServer/SolvaraServer.vbproj -nologo -v q || exit 1
bin=stubs/SolvaraServer/bin/Debug/net48
mono "$bin/SolvaraServer.exe" 8085 "$bin/sample.xml" &
server=$!
trap 'kill $server' EXIT
sleep 2
mono "$bin/TermGrps.exe"

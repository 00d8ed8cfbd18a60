#!/usr/bin/env bash
# Runs a command beside the radio stand-in (RadioStandIn/, a TS-2000 on a pseudo-terminal):
# builds the program, its tests and both stand-ins, links COM1 in the program's and the tests'
# output folders to the stand-in's terminal, runs the command with the modem-line library
# (modemlines/) preloaded and MONO_IOMAP=all, then stops the stand-in.
# RADIO_MEMORY names a file of AS lines for the stand-in to start from.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
top=$(dirname "$here")
mkdir -p "$here/modemlines/bin"
gcc -shared -fPIC -O2 -o "$here/modemlines/bin/libmodemlines.so" "$here/modemlines/modemlines.c" -ldl
dotnet build -nologo -v q "$here/RadioStandIn/RadioStandIn.vbproj"
dotnet build -nologo -v q "$top/tests/TS2000AutoMode.Tests"
links=("$top/src/bin/Debug/net48/COM1" "$top/tests/TS2000AutoMode.Tests/bin/Debug/net48/COM1")
mono "$here/RadioStandIn/bin/Debug/net48/RadioStandIn.exe" ${RADIO_MEMORY:+"--memory=$RADIO_MEMORY"} "${links[@]}" &
radio=$!
trap 'kill $radio; rm -f "${links[@]}"' EXIT
while [ ! -L "${links[1]}" ]; do kill -0 $radio; sleep 0.1; done
LD_PRELOAD="$here/modemlines/bin/libmodemlines.so" MONO_IOMAP=all "$@"

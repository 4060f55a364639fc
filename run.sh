#!/usr/bin/env bash
# Starts EasyZ8TC with the module stand-in answering on /dev/ttyUSB90 (stubs/line.sh: socat pty pair
# and stubs/ModuleStandIn, root needed for the /dev links); the helpers are stopped, by their process
# ids, when the program ends. Without a screen: xvfb-run -a bash run.sh
set -eu
here=$(cd "$(dirname "$0")" && pwd)
dotnet build -nologo -v q "$here/src/EasyZ8TC.vbproj"
so=$(bash "$here/stubs/line.sh" start)
trap 'bash "$here/stubs/line.sh" stop' EXIT
LD_PRELOAD="$so" mono "$here/src/bin/Debug/net48/EasyZ8TC.exe"

#!/usr/bin/env bash
# Builds EasyZ8TC and runs its tests under Xvfb. The module tests start and stop the stand-in on a
# socat pty pair themselves (stubs/line.sh, root needed for /dev/ttyUSB90 and 91); the test host
# runs with stubs/ptyfix.so preloaded so that Mono can open the ptys.
set -euo pipefail
cd "$(dirname "$0")"
gcc -shared -fPIC -O2 -o stubs/ptyfix.so stubs/ptyfix.c -ldl
LD_PRELOAD="$PWD/stubs/ptyfix.so" xvfb-run -a dotnet test tests/EasyZ8TC.Tests.vbproj "$@"

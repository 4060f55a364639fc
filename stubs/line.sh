#!/bin/bash
# line.sh: starts and stops the serial line for trying EasyZ8TC without the module: a socat pty pair,
# /dev/ttyUSB90 (the program's end) <-> /dev/ttyUSB91, with the module stand-in (ModuleStandIn.exe,
# a Modbus RTU slave) on /dev/ttyUSB91. Run it with bash, from anywhere (needs root for /dev links):
#   bash stubs/line.sh start [address]  builds ptyfix.so and the stand-in when missing or stale, starts
#                                       socat and the stand-in (slave address, default 1), and prints the
#                                       path of ptyfix.so: run the program with LD_PRELOAD=<that path>
#   bash stubs/line.sh stop             kills the processes that start wrote to the pid file
# Stand-in log (one line per request): /tmp/easyz8tc-module.log; pids: /tmp/easyz8tc-line.pids;
# build log: /tmp/easyz8tc-stubs-build.log.
here=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
so=$here/ptyfix.so
exe=$here/ModuleStandIn/bin/Release/net48/ModuleStandIn.exe
pids=/tmp/easyz8tc-line.pids
log=/tmp/easyz8tc-module.log

stop() {
    [ -f "$pids" ] || return 0
    for p in $(cat "$pids"); do kill "$p" 2>/dev/null; done
    for i in $(seq 100); do kill -0 $(cat "$pids") 2>/dev/null || break; sleep 0.05; done
    rm -f "$pids"
}

case "$1" in
start)
    stop
    if [ ! -f "$so" ] || [ "$here/ptyfix.c" -nt "$so" ]; then
        gcc -shared -fPIC -O2 -o "$so" "$here/ptyfix.c" -ldl || exit 1
    fi
    if [ ! -f "$exe" ] || [ -n "$(find "$here/ModuleStandIn" "$here/Controlli" -type f -newer "$exe" \
            -not -path '*/bin/*' -not -path '*/obj/*')" ]; then
        dotnet build -c Release -nologo -nodeReuse:false -p:UseSharedCompilation=false \
            "$here/ModuleStandIn/ModuleStandIn.vbproj" >/tmp/easyz8tc-stubs-build.log 2>&1 \
            || { cat /tmp/easyz8tc-stubs-build.log >&2; exit 1; }
    fi
    for l in /dev/ttyUSB90 /dev/ttyUSB91; do [ -L "$l" ] && rm -f "$l"; done
    socat pty,raw,echo=0,link=/dev/ttyUSB90 pty,raw,echo=0,link=/dev/ttyUSB91 </dev/null >/dev/null 2>&1 &
    echo $! >"$pids"
    for i in $(seq 100); do [ -e /dev/ttyUSB90 ] && [ -e /dev/ttyUSB91 ] && break; sleep 0.05; done
    LD_PRELOAD=$so mono "$exe" /dev/ttyUSB91 "${2:-1}" </dev/null >"$log" 2>&1 &
    echo $! >>"$pids"
    # Ready when the stand-in has printed its first line (port open).
    for i in $(seq 200); do [ -s "$log" ] && break; sleep 0.05; done
    if ! grep -q "^module stand-in" "$log"; then cat "$log" >&2; stop; exit 1; fi
    echo "$so"
    ;;
stop)
    stop
    ;;
*)
    echo "usage: bash $0 start [address] | stop" >&2
    exit 2
    ;;
esac

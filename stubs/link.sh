#!/bin/bash
# Serial link to the module stand-in, for trying and testing the configurator (not part of the program).
#   link.sh start [firmware output file]   prints the device (/dev/ttyUSB<n>) the program must open
#   link.sh stop                           stops socat and the stand-in and removes the device link
#   link.sh stop-module                    stops only the stand-in (the device stays, nothing answers)
#   link.sh status                         prints the device and what is running
#   link.sh build                          builds the shim and the stand-in only
# start builds bin/modemlines.so and the stand-in when missing, makes a pty pair with socat, links the
# program's end as the first free /dev/ttyUSB<n> (needs root) and runs the stand-in on the other end
# under LD_PRELOAD of the shim. A second start keeps what runs (a stopped stand-in is started again).
# Env: STANDIN_FIRMWARE = firmware output file (default bin/run/firmware.bin; the argument wins).
# Files in bin/run/: device, socat.pid, standin.pid, socat.log, standin.log. The program itself needs
# LD_PRELOAD=<stubs>/bin/modemlines.so too, or Mono's SerialPort.Open fails on the pty.
set -e
S="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
B="$S/bin"; R="$B/run"; EXE="$B/ModuleStandIn/ModuleStandIn.exe"
FW="${2:-${STANDIN_FIRMWARE:-$R/firmware.bin}}"
alive() { [ -f "$R/$1.pid" ] && kill -0 "$(cat "$R/$1.pid")" 2>/dev/null; }
stopone() { if alive "$1"; then kill "$(cat "$R/$1.pid")"; fi; rm -f "$R/$1.pid"; }

build() {
    mkdir -p "$R"
    if [ ! -f "$B/modemlines.so" ] || [ "$S/modemlines.c" -nt "$B/modemlines.so" ]; then
        gcc -shared -fPIC -O2 -o "$B/modemlines.so" "$S/modemlines.c" -ldl
    fi
    if [ ! -f "$EXE" ] || [ -n "$(find "$S/ModuleStandIn" -maxdepth 1 -newer "$EXE" -name '*.vb*')" ]; then
        dotnet build -nologo -v q -nodeReuse:false -p:UseSharedCompilation=false -c Release -o "$B/ModuleStandIn" "$S/ModuleStandIn/ModuleStandIn.vbproj" >&2
    fi
}

start() {
    build
    if ! alive socat || [ ! -e "$(cat "$R/device" 2>/dev/null)" ]; then
        stop
        rm -f "$R/module" "$R/program"
        socat -d -d pty,raw,echo=0,link="$R/module" pty,raw,echo=0,link="$R/program" \
            </dev/null >"$R/socat.log" 2>&1 &
        echo $! >"$R/socat.pid"
        for _ in $(seq 50); do [ -e "$R/module" ] && [ -e "$R/program" ] && break; sleep 0.1; done
        [ -e "$R/program" ] || { echo "socat made no pty: see $R/socat.log" >&2; exit 1; }
        n=0; while [ -e "/dev/ttyUSB$n" ] || [ -L "/dev/ttyUSB$n" ]; do n=$((n + 1)); done
        ln -s "$(readlink -f "$R/program")" "/dev/ttyUSB$n"
        echo "/dev/ttyUSB$n" >"$R/device"
    fi
    if ! alive standin; then
        LD_PRELOAD="$B/modemlines.so" mono "$EXE" "$R/module" "$FW" </dev/null >"$R/standin.log" 2>&1 &
        echo $! >"$R/standin.pid"
        for _ in $(seq 100); do grep -q "module stand-in on" "$R/standin.log" && break; alive standin || break; sleep 0.1; done
        grep -q "module stand-in on" "$R/standin.log" || { cat "$R/standin.log" >&2; stop; exit 1; }
    fi
    cat "$R/device"
}

stop() {
    stopone standin
    stopone socat
    d="$(cat "$R/device" 2>/dev/null || true)"
    if [ -n "$d" ] && [ -L "$d" ]; then rm -f "$d"; fi
    rm -f "$R/device"
}

case "$1" in
    build) build ;;
    start) start ;;
    stop) stop ;;
    stop-module) stopone standin ;;
    status)
        echo "device: $(cat "$R/device" 2>/dev/null || echo none)"
        alive socat && echo "socat: running" || echo "socat: stopped"
        alive standin && echo "stand-in: running" || echo "stand-in: stopped" ;;
    *) echo "usage: $0 start [firmware file] | stop | stop-module | status" >&2; exit 2 ;;
esac

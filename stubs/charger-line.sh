#!/usr/bin/env bash
# Stand-in for the serial line and the charger at its far end, so the program runs here
# without a charger.
#
# A socat pseudo-terminal pair is the line: one end is linked as $CHARGER_PORT (default
# /dev/ttyUSB0, where Mono's SerialPort.GetPortNames finds it), the other end is opened by the
# charger stand-in (stubs/Charger, run with mono). Mono's SerialPort needs two native
# stand-ins, built here into stubs/Line/build/: libptyioctl.so (LD_PRELOAD; answers the modem
# ioctls a pty refuses) and libuser32.so (on LD_LIBRARY_PATH; FlashWindowEx for the program).
#
#   stubs/charger-line.sh start        build the native stand-ins if needed, start line + charger
#                                      in the background, print the export lines the program needs
#   stubs/charger-line.sh stop         stop them again
#   stubs/charger-line.sh power-cycle  switch the charger off and on (it starts in its bootloader)
#
# Typical: eval "$(stubs/charger-line.sh start)" && mono path/to/the-program.exe
# Settings: CHARGER_PORT (/dev/ttyUSB0), CHARGER_ADDRESS (100), CHARGER_BOOT_WINDOW (3 s),
# CHARGER_RUN_DIR (/tmp/charger-line: pid files, logs, the charger's end of the line).
# Needs: socat, gcc, mono, and the charger built by the solution (dotnet build
# SNTL150PInterfaceSuite.sln). Linking under /dev needs root.

_cl_repo="$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)"
_cl_build="$_cl_repo/stubs/Line/build"
_cl_exe="$_cl_repo/stubs/Charger/bin/Debug/net48/ChargerStandIn.exe"
_cl_port="${CHARGER_PORT:-/dev/ttyUSB0}"
_cl_run="${CHARGER_RUN_DIR:-/tmp/charger-line}"

_cl_say() { echo "charger-line: $*" >&2; }

_cl_build_all() {
    mkdir -p "$_cl_build" || return 1
    if [ ! -f "$_cl_build/libptyioctl.so" ] || [ "$_cl_repo/stubs/Line/ptyioctl.c" -nt "$_cl_build/libptyioctl.so" ]; then
        gcc -shared -fPIC -O2 -Wall -o "$_cl_build/libptyioctl.so" "$_cl_repo/stubs/Line/ptyioctl.c" -ldl || return 1
    fi
    if [ ! -f "$_cl_build/libuser32.so" ] || [ "$_cl_repo/stubs/Line/user32.c" -nt "$_cl_build/libuser32.so" ]; then
        gcc -shared -fPIC -O2 -Wall -o "$_cl_build/libuser32.so" "$_cl_repo/stubs/Line/user32.c" || return 1
    fi
    [ -f "$_cl_exe" ] || { _cl_say "$_cl_exe is missing: build the solution first"; return 1; }
}

_cl_alive() { [ -f "$_cl_run/$1.pid" ] && kill -0 "$(cat "$_cl_run/$1.pid")" 2>/dev/null; }

# Prepends $2 to the list in variable $1 unless it is there already.
_cl_prepend() {
    case ":${!1}:" in
        *":$2:"*) echo "${!1}" ;;
        *) echo "$2${!1:+:${!1}}" ;;
    esac
}

_cl_env() {
    echo "export LD_PRELOAD=\"$(_cl_prepend LD_PRELOAD "$_cl_build/libptyioctl.so")\""
    echo "export LD_LIBRARY_PATH=\"$(_cl_prepend LD_LIBRARY_PATH "$_cl_build")\""
    echo "export CHARGER_PORT=\"$_cl_port\""
}

_cl_stop() {
    local name pid
    for name in charger socat; do
        if _cl_alive "$name"; then
            pid="$(cat "$_cl_run/$name.pid")"
            kill "$pid" 2>/dev/null
            for _ in 1 2 3 4 5 6 7 8 9 10; do kill -0 "$pid" 2>/dev/null || break; sleep 0.2; done
            kill -0 "$pid" 2>/dev/null && kill -9 "$pid" 2>/dev/null
        fi
        rm -f "$_cl_run/$name.pid"
    done
    local port="$_cl_port"
    [ -f "$_cl_run/port" ] && port="$(cat "$_cl_run/port")"
    [ -L "$port" ] && rm -f "$port"
    rm -f "$_cl_run/charger-end" "$_cl_run/power-cycle" "$_cl_run/port"
    _cl_say "stopped"
}

_cl_start() {
    _cl_build_all || { _cl_say "build failed"; return 1; }
    if _cl_alive socat && _cl_alive charger; then
        _cl_say "already running: $_cl_port, log $_cl_run/charger.log"
        return 0
    fi
    _cl_stop 2>/dev/null
    if [ -e "$_cl_port" ] && [ ! -L "$_cl_port" ]; then
        _cl_say "$_cl_port is a real device; set CHARGER_PORT to a free name"
        return 1
    fi
    mkdir -p "$_cl_run" || return 1
    rm -f "$_cl_port" "$_cl_run/charger-end"
    echo "$_cl_port" >"$_cl_run/port"

    # The line: the program's end at $_cl_port, the charger's end in the run folder.
    ( socat -d -d "pty,raw,echo=0,link=$_cl_port" "pty,raw,echo=0,link=$_cl_run/charger-end" \
        >"$_cl_run/socat.log" 2>&1 </dev/null & echo $! >"$_cl_run/socat.pid" )
    for _ in $(seq 50); do
        [ -e "$_cl_port" ] && [ -e "$_cl_run/charger-end" ] && break
        sleep 0.1
    done
    if [ ! -e "$_cl_port" ] || [ ! -e "$_cl_run/charger-end" ]; then
        _cl_say "socat did not make the pty pair:"; cat "$_cl_run/socat.log" >&2; _cl_stop; return 1
    fi

    # The charger at the far end.
    ( LD_PRELOAD="$_cl_build/libptyioctl.so" exec mono "$_cl_exe" "$_cl_run/charger-end" \
        --address "${CHARGER_ADDRESS:-100}" --boot-window "${CHARGER_BOOT_WINDOW:-3}" \
        --power-cycle-file "$_cl_run/power-cycle" >"$_cl_run/charger.log" 2>&1 </dev/null &
      echo $! >"$_cl_run/charger.pid" )
    for _ in $(seq 200); do
        grep -q "ready on" "$_cl_run/charger.log" 2>/dev/null && break
        _cl_alive charger || break
        sleep 0.1
    done
    if ! grep -q "ready on" "$_cl_run/charger.log" 2>/dev/null; then
        _cl_say "the charger did not start:"; cat "$_cl_run/charger.log" >&2; _cl_stop; return 1
    fi
    _cl_say "line $_cl_port <-> charger (address ${CHARGER_ADDRESS:-100}), log $_cl_run/charger.log"
}

_cl_main() {
    case "${1:-}" in
        start) _cl_start && _cl_env ;;
        stop) _cl_stop ;;
        power-cycle)
            _cl_alive charger || { _cl_say "not running"; return 1; }
            touch "$_cl_run/power-cycle" ;;
        *) sed -n '2,20p' "${BASH_SOURCE[0]}" | sed 's/^# \{0,1\}//' >&2; return 2 ;;
    esac
}

_cl_main "$@"

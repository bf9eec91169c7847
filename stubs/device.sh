#!/bin/bash
# Stand-in for the three temperature controllers on the tester's serial line (see Device/Device.vb)
# and for the USB serial adapter's modem lines (see ptymodem.c).
#   stubs/device.sh build              builds the stand-in and the LD_PRELOAD library
#   stubs/device.sh start [CH ...]     (re)starts it serving channels CH (default 1 2 3)
#   stubs/device.sh stop               stops it
# socat links a pty pair: the program's end is $GEL_PORT (default /dev/ttyUSB0, a name that
# SerialPort.GetPortNames lists), the stand-in opens the other. Commands for the stand-in, such as
# "pv2 1 65.3", "ev2 1 on" or "ev1 2 off", go one per line into the named pipe $GEL_DIR/in:
#   echo "ev2 1 on" > stubs/bin/in
# The program and the tests run with LD_PRELOAD=$GEL_DIR/libptymodem.so.
set -e
here=$(cd "$(dirname "$0")" && pwd)
port=${GEL_PORT:-/dev/ttyUSB0}
dir=${GEL_DIR:-$here/bin}

build() {
    mkdir -p "$dir"
    gcc -shared -fPIC -o "$dir/libptymodem.so" "$here/ptymodem.c" -ldl
    dotnet build "$here/Device/Device.vbproj" -nologo -v q -o "$dir/device" > "$dir/build.log" || { cat "$dir/build.log"; exit 1; }
}

stop() {
    for name in device socat; do
        [ -f "$dir/$name.pid" ] && kill "$(cat "$dir/$name.pid")" 2> /dev/null || true
        rm -f "$dir/$name.pid"
    done
    rm -f "$port" "$dir/line"
}

case "${1:-start}" in
build)
    build ;;
stop)
    stop ;;
start)
    [ $# -gt 0 ] && shift
    [ $# -gt 0 ] || set -- 1 2 3
    [ -f "$dir/device/Device.exe" ] && [ -f "$dir/libptymodem.so" ] || build
    stop
    socat pty,raw,echo=0,link="$port" pty,raw,echo=0,link="$dir/line" > "$dir/socat.log" 2>&1 &
    echo $! > "$dir/socat.pid"
    for _ in $(seq 50); do [ -e "$port" ] && [ -e "$dir/line" ] && break; sleep 0.1; done
    [ -p "$dir/in" ] || { rm -f "$dir/in"; mkfifo "$dir/in"; }
    # The pipe is opened for reading and writing, so it stays open between writers.
    LD_PRELOAD="$dir/libptymodem.so" nohup mono "$dir/device/Device.exe" "$dir/line" "$@" <> "$dir/in" > "$dir/device.log" 2>&1 &
    echo $! > "$dir/device.pid"
    for _ in $(seq 100); do grep -q serving "$dir/device.log" && break; sleep 0.1; done
    grep -q serving "$dir/device.log" || { cat "$dir/device.log"; exit 1; }
    echo "port: $port"
    echo "commands: $dir/in"
    ;;
esac

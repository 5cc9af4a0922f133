#!/usr/bin/env bash
# Stand-in for the VMU instrument line, for trials: builds what is missing (VmuSim, libptyfix.so), starts
# VmuSim on 127.0.0.1:<port> and socat joining it to a pseudo-terminal linked as <dir>/<COMn>, and prints
# the LD_PRELOAD line the program needs (run the program with <dir> as working directory).
#   eval "$(stubs/vmu-sim.sh start <dir> <COMn> <port> <address>=<memfile>[,<measuresfile>,<eventsfile>] ...)"
#   stubs/vmu-sim.sh stop <dir> [<COMn>]
set -e
here=$(cd "$(dirname "$0")" && pwd)
exe=$here/VmuSim/bin/Debug/net48/VmuSim.exe
lib=$here/ptyfix/libptyfix.so

stop() {
    local dir=$1 com=${2:-*} f pid
    for f in "$dir"/.vmu-sim-$com.pid; do
        [ -f "$f" ] || continue
        for pid in $(cat "$f"); do kill "$pid" 2>/dev/null || true; done
        for pid in $(cat "$f"); do while kill -0 "$pid" 2>/dev/null; do sleep 0.1; done; done
        com=${f##*/.vmu-sim-}; com=${com%.pid}
        rm -f "$f" "$dir/$com"
        echo "vmu-sim: stopped $dir/$com" >&2
    done
}

case "$1" in
start)
    [ $# -ge 5 ] || { echo "usage: $0 start <dir> <COMn> <port> <address>=<memfile>[,<measuresfile>,<eventsfile>] ..." >&2; exit 2; }
    mkdir -p "$2"; dir=$(cd "$2" && pwd); com=$3; port=$4; shift 4
    if [ ! "$exe" -nt "$here/VmuSim/VmuSim.vb" ]; then dotnet build "$here/VmuSim/VmuSim.vbproj" -nologo -v q >&2; fi
    if [ ! "$lib" -nt "$here/ptyfix/ptyfix.c" ]; then gcc -shared -fPIC -o "$lib" "$here/ptyfix/ptyfix.c" -ldl; fi
    stop "$dir" "$com"
    log=$dir/vmu-sim-$com.log
    mono "$exe" "$port" "$@" > "$log" 2>&1 < /dev/null &
    sim=$!
    echo "$sim" > "$dir/.vmu-sim-$com.pid"
    for i in $(seq 100); do grep -q "^VmuSim on" "$log" && break; kill -0 $sim 2>/dev/null || break; sleep 0.1; done
    grep -q "^VmuSim on" "$log" || { cat "$log" >&2; stop "$dir" "$com"; exit 1; }
    socat pty,link="$dir/$com",raw,echo=0 tcp:127.0.0.1:"$port" >> "$log" 2>&1 < /dev/null &
    echo "$sim $!" > "$dir/.vmu-sim-$com.pid"
    for i in $(seq 50); do [ -e "$dir/$com" ] && break; sleep 0.1; done
    [ -e "$dir/$com" ] || { cat "$log" >&2; stop "$dir" "$com"; exit 1; }
    echo "vmu-sim: $dir/$com -> VmuSim on 127.0.0.1:$port (log $log); run the program in $dir with:" >&2
    echo "export LD_PRELOAD=$lib"
    ;;
stop)
    [ $# -ge 2 ] || { echo "usage: $0 stop <dir> [<COMn>]" >&2; exit 2; }
    stop "$2" "$3"
    ;;
*)
    echo "usage: $0 start <dir> <COMn> <port> <address>=<files> ... | stop <dir> [<COMn>]" >&2; exit 2 ;;
esac

#!/usr/bin/env bash
# Stands in for the controller device: makes a pseudo-terminal pair with socat, runs the
# controller simulator (stubs/ControllerSim) on one end, and prints the other end, the port the
# program opens, on a line PORT=<path>. Then it prints one line per request and runs until
# killed (TERM or INT); socat and the simulator stop with it.
#
# Usage: stubs/start-controller.sh [settings-file]
#   settings-file   registers to start with (default stubs/controller-example.settings)
#   HEM_PORT_DIR    folder for the port links ttyHEM0/ttyHEM1 (default /tmp/hem); give each
#                   run its own folder so that two runs do not collide
#
# The program opens the port under LD_PRELOAD=stubs/libserialshim.so (built here), which lets
# Mono's SerialPort open a pseudo-terminal.
set -euo pipefail

here=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
settings=${1:-$here/controller-example.settings}
dir=${HEM_PORT_DIR:-/tmp/hem}
exe=$here/ControllerSim/bin/Debug/net48/ControllerSim.exe

[ -r "$settings" ] || { echo "cannot read settings file $settings" >&2; exit 2; }

if [ ! -f "$here/libserialshim.so" ] || [ "$here/serial_shim.c" -nt "$here/libserialshim.so" ]; then
    gcc -shared -fPIC -O2 -o "$here/libserialshim.so" "$here/serial_shim.c" -ldl
fi
if [ ! -f "$exe" ]; then
    dotnet build "$here/ControllerSim" -nologo -v q >&2
fi

mkdir -p "$dir"
rm -f "$dir/ttyHEM0" "$dir/ttyHEM1"

socat_pid=
sim_pid=
cleanup() {
    set +e
    [ -n "$sim_pid" ] && kill "$sim_pid" 2>/dev/null
    [ -n "$socat_pid" ] && kill "$socat_pid" 2>/dev/null
    wait 2>/dev/null
    rm -f "$dir/ttyHEM0" "$dir/ttyHEM1"
}
trap cleanup EXIT
trap 'exit 143' TERM
trap 'exit 130' INT

socat -d -d "pty,raw,echo=0,link=$dir/ttyHEM0" "pty,raw,echo=0,link=$dir/ttyHEM1" 2>"$dir/socat.log" &
socat_pid=$!
for _ in $(seq 50); do
    [ -e "$dir/ttyHEM0" ] && [ -e "$dir/ttyHEM1" ] && break
    sleep 0.1
done
[ -e "$dir/ttyHEM0" ] && [ -e "$dir/ttyHEM1" ] || { echo "socat made no ports, see $dir/socat.log" >&2; exit 1; }

# PORT= follows the simulator's first line, which it prints once its end of the pair is open.
mono "$exe" "$dir/ttyHEM0" "$settings" > >(
    IFS= read -r first && printf '%s\nPORT=%s\n' "$first" "$dir/ttyHEM1"
    cat
) &
sim_pid=$!
wait "$sim_pid"

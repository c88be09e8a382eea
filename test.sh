#!/usr/bin/env bash
# Builds the solution and runs the tests under a display (Xvfb), with the serial shim preloaded
# so that the program's SerialPort opens the controller stand-in's pseudo-terminal.
set -e
cd "$(dirname "$0")"
[ stubs/libserialshim.so -nt stubs/serial_shim.c ] || gcc -shared -fPIC -O2 -o stubs/libserialshim.so stubs/serial_shim.c -ldl
export MONO_IOMAP=all LD_PRELOAD="$PWD/stubs/libserialshim.so"
exec xvfb-run -a dotnet test SmartGenHEM.slnx "$@"

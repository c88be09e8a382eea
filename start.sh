#!/usr/bin/env bash
# Starts the program (built by `dotnet build`) under Mono; under Xvfb when no display is set.
# The serial shim lets Mono's SerialPort open the controller stand-in's pseudo-terminal.
cd "$(dirname "$0")"
[ stubs/libserialshim.so -nt stubs/serial_shim.c ] || gcc -shared -fPIC -O2 -o stubs/libserialshim.so stubs/serial_shim.c -ldl
export MONO_IOMAP=all LD_PRELOAD="$PWD/stubs/libserialshim.so"
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1280x900x24" mono bin/Debug/SmartGenHEM.exe "$@"
fi
exec mono bin/Debug/SmartGenHEM.exe "$@"

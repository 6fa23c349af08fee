#!/bin/bash
# Stand-in for the LocoNet hardware (the interface, the bus, the modules, the command station):
# builds the pty shim (ptyshim.so, gcc) and the stand-in program (LocoNetStandIn, dotnet build)
# when they are missing or older than their sources. standin.sh, start.sh and test.sh call it.
set -e
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
if [ ! -e "$stubs/ptyshim.so" ] || [ "$stubs/ptyshim.c" -nt "$stubs/ptyshim.so" ]; then
	gcc -shared -fPIC -o "$stubs/ptyshim.so" "$stubs/ptyshim.c" -ldl
fi
exe=$stubs/LocoNetStandIn/bin/Debug/net48/LocoNetStandIn.exe
if [ ! -e "$exe" ] || [ -n "$(find "$stubs/LocoNetStandIn" -maxdepth 1 -type f -newer "$exe")" ]; then
	dotnet build "$stubs/LocoNetStandIn" -nologo -v q >&2
fi

#!/bin/bash
# Stand-in for the LocoNet hardware: starts the stand-in and the program together.
# Usage: stubs/start.sh [stand-in options...]   e.g. stubs/start.sh --module 81/1:149 --module 82/3:149
# Builds the program if needed, runs stubs/standin.sh with COM1 in the program's output folder
# (src/bin/Debug/net48: Mono opens "COM1" relative to the current directory) and the program there
# with the pty shim preloaded, under xvfb-run when there is no DISPLAY. In the program: Comm port,
# type COM1, OK. This terminal is the stand-in's console; when the program exits the stand-in stops.
set -e
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
repo=$(dirname "$stubs")
run=$repo/src/bin/Debug/net48
if [ ! -e "$run/BriraTra.exe" ] || [ -n "$(find "$repo/src" \( -path "$repo/src/bin" -o -path "$repo/src/obj" \) -prune -o -type f -newer "$run/BriraTra.exe" -print -quit)" ]; then
	dotnet build "$repo/src" -nologo -v q
fi
bash "$stubs/build.sh"
exec 3<&0
bash "$stubs/standin.sh" "$run" "$@" <&3 &
standin_pid=$!
trap 'kill $standin_pid 2>/dev/null; wait $standin_pid' EXIT
for i in $(seq 300); do
	if [ -e "$run/COM1" ]; then break; fi
	sleep 0.1
done
cd "$run"
xvfb=()
if [ -z "$DISPLAY" ]; then xvfb=(xvfb-run -a -s "-screen 0 1940x1100x24"); fi
"${xvfb[@]}" env LD_PRELOAD="$stubs/ptyshim.so" MONO_IOMAP=all mono BriraTra.exe </dev/null || true

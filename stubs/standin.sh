#!/bin/bash
# Stand-in for the LocoNet hardware (the interface, the bus, the modules, the command station).
# Usage: stubs/standin.sh <run-folder> [stand-in options...]   (options: see LocoNetStandIn/Program.vb)
# Builds the pty shim and the stand-in if needed, makes a pty pair with socat whose one end is
# <run-folder>/COM1 (the program opens "COM1" relative to its current directory) and runs the
# stand-in on the other end in the foreground: stdin is its console, stdout what it sees and does.
# Runs until killed (or until the stand-in ends); then stops the stand-in and socat.
set -e
if [ -z "$1" ]; then echo "usage: $0 <run-folder> [stand-in options...]" >&2; exit 2; fi
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
run=$(cd "$1" && pwd)
shift
bash "$stubs/build.sh"
peer=$run/.loconet-peer
rm -f "$run/COM1" "$peer"
socat pty,raw,echo=0,link="$run/COM1" pty,raw,echo=0,link="$peer" &
socat_pid=$!
trap 'kill $standin_pid $socat_pid 2>/dev/null' EXIT
trap 'exit 143' INT TERM HUP
for i in $(seq 100); do
	if [ -e "$run/COM1" ] && [ -e "$peer" ]; then break; fi
	sleep 0.1
done
# A background job's stdin would be /dev/null; fd 3 keeps the console.
exec 3<&0
mono "$stubs/LocoNetStandIn/bin/Debug/net48/LocoNetStandIn.exe" --pty "$peer" "$@" <&3 &
standin_pid=$!
wait $standin_pid

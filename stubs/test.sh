#!/bin/bash
# Stand-in for the LocoNet hardware: runs the tests with the pty shim preloaded, as README says,
# so that the test host's Mono SerialPort can open the stand-in's COM1 (tests/StandIn.vb starts it).
# Usage: bash stubs/test.sh [dotnet test options...]
set -e
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
bash "$stubs/build.sh"
cd "$(dirname "$stubs")"
LD_PRELOAD=$stubs/ptyshim.so xvfb-run -a dotnet test "$@"

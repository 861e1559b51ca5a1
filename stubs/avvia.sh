#!/usr/bin/env bash
# Starts the relay board stand-in (stubs/SchedaRele) on one end of a socat pseudo-terminal pair
# and ReleUSB on the other, with stubs/ptyioctl.so preloaded so that Mono can open the line.
# Usage: bash stubs/avvia.sh [inputs 1-8, e.g. 10100000]; answer the "COM port" prompt with the
# path printed first, and Enter for the other prompts.
set -e
cd "$(dirname "$0")/.."
gcc -shared -fPIC -o stubs/ptyioctl.so stubs/ptyioctl.c -ldl
dotnet build src -v q -nologo >/dev/null
dotnet build stubs/SchedaRele -v q -nologo >/dev/null
porta=${TMPDIR:-/tmp}/releusb-COM
socat pty,raw,echo=0,link="$porta" EXEC:"mono stubs/SchedaRele/bin/Debug/net48/SchedaRele.exe ${1:-00000000}" &
trap 'kill $!' EXIT
echo "Porta della scheda: $porta"
LD_PRELOAD=$PWD/stubs/ptyioctl.so mono src/bin/Debug/net48/ReleUSB.exe

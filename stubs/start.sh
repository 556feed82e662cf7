#!/bin/sh
# Starts LorraBex against the room controller stand-in over a pseudo-terminal pair, for a machine
# without a serial line. Needs gcc, socat, mono, dotnet, and the program built (dotnet build src).
# Usage: stubs/start.sh [preset file]   (the program's port: $PORT, default /dev/ttyUSB9)
set -e
here=$(cd "$(dirname "$0")" && pwd)
port=${PORT:-/dev/ttyUSB9}
mkdir -p "$here/bin"
gcc -shared -fPIC -o "$here/bin/ptyshim.so" "$here/ptyshim.c" -ldl
dotnet build "$here/device" -nologo -v q >/dev/null
tmp=$(mktemp -d)
trap 'kill $device $socat 2>/dev/null; rm -rf "$tmp"' EXIT
trap 'exit 1' INT TERM
socat pty,raw,echo=0,link="$port" pty,raw,echo=0,link="$tmp/device" & socat=$!
while [ ! -e "$port" ] || [ ! -e "$tmp/device" ]; do sleep 0.1; done
export LD_PRELOAD="$here/bin/ptyshim.so"
mono "$here/device/bin/Debug/net48/RoomDevice.exe" "$tmp/device" 1 "$@" & device=$!
cd "$here/.."
MONO_IOMAP=all mono src/bin/Debug/net48/LorraBex.exe

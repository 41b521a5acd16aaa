#!/usr/bin/env bash
# Starts the stand-in for the BCP-7000 terminal (not the device): builds the LD_PRELOAD library
# that lets Mono open a pseudo-terminal as a serial port (stubs/bin/ttyshim.so) and the stand-in
# program, links a pseudo-terminal pair with socat, PORT (default /dev/ttyUSB0, where Mono lists
# it) on the program's side, and runs the stand-in on the other end until it is stopped.
# Usage: stubs/terminal.sh [version text] [data file]
# Environment: PORT, STATE (the stand-in's state folder, emptied at start; default
# /tmp/bcp7000-terminal).
set -eu
here=$(cd "$(dirname "$0")" && pwd)
port=${PORT:-/dev/ttyUSB0}
state=${STATE:-/tmp/bcp7000-terminal}
version=${1:-KERNEL V1.00}
data=${2:-$here/terminal/records.txt}

mkdir -p "$here/bin"
[ "$here/bin/ttyshim.so" -nt "$here/ttyshim.c" ] || gcc -shared -fPIC -o "$here/bin/ttyshim.so" "$here/ttyshim.c" -ldl
dotnet build "$here/terminal/Terminal.vbproj" -v q -nologo >&2
rm -rf "$state" && mkdir -p "$state"

socat pty,raw,echo=0,link="$port" pty,raw,echo=0,link="$state/tty" &
socat_pid=$!
for _ in $(seq 50); do [ -e "$state/tty" ] && [ -e "$port" ] && break; sleep 0.1; done
mono "$here/terminal/bin/Debug/net48/Terminal.exe" "$state/tty" "$state" "$version" "$data" &
terminal_pid=$!
trap 'kill $terminal_pid $socat_pid 2>/dev/null' EXIT
trap 'exit 0' TERM INT
wait $terminal_pid

#!/usr/bin/env bash
# Builds the program, starts the terminal stand-in (stubs/terminal.sh) on /dev/ttyUSB0 and then
# the program on it under Mono, on the display in DISPLAY, from the folder that holds Default.mag.
# The stand-in stops when the program ends.
set -u
top=$(cd "$(dirname "$0")" && pwd)
dotnet build "$top/src/BCP7000/BCP7000.vbproj" -nologo -v q >&2 || exit 1
"$top/stubs/terminal.sh" &
stand_in=$!
trap 'kill $stand_in 2>/dev/null' EXIT
for _ in $(seq 100); do [ -e "${PORT:-/dev/ttyUSB0}" ] && [ -f "$top/stubs/bin/ttyshim.so" ] && break; sleep 0.1; done
cd "$top/src/BCP7000/bin/Debug/net48" || exit 1
LD_PRELOAD="$top/stubs/bin/ttyshim.so" MONO_IOMAP=all mono BCP7000.exe

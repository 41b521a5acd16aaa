#!/usr/bin/env bash
# Builds everything and runs all tests under Mono: the terminal stand-in on its own port
# (/dev/ttyUSB9), a second port where nothing answers, and an Xvfb display when none is set.
# Prints the xunit console runner's output; exits non-zero when a test fails.
set -u
top=$(cd "$(dirname "$0")/.." && pwd)
cd "$top"
dotnet build tests/BCP7000.Tests/BCP7000.Tests.vbproj -nologo -v q || exit 1

export PORT=/dev/ttyUSB9 STATE=/tmp/bcp7000-test-terminal SILENT_PORT=/tmp/bcp7000-test-silent
# The stand-in sends a copy of its records, which a test may replace.
export RECORDS=/tmp/bcp7000-test-records.txt
cp stubs/terminal/records.txt "$RECORDS"
pids=()
if [ -z "${DISPLAY:-}" ]; then
  # Xvfb picks a free display and writes its number once it is ready; a number left by an
  # earlier run must not be taken for it.
  rm -f /tmp/bcp7000-test-display
  Xvfb -displayfd 3 -screen 0 1280x1024x24 3>/tmp/bcp7000-test-display >/dev/null 2>&1 & pids+=($!)
  for _ in $(seq 100); do [ -s /tmp/bcp7000-test-display ] && break; sleep 0.1; done
  export DISPLAY=:$(cat /tmp/bcp7000-test-display)
fi
rm -rf "$STATE"
stubs/terminal.sh "KERNEL V1.00" "$RECORDS" > /tmp/bcp7000-test-terminal.log 2>&1 & pids+=($!)
socat pty,raw,echo=0,link=$SILENT_PORT pty,raw,echo=0,link=$SILENT_PORT.other & pids+=($!)
trap 'kill "${pids[@]}" 2>/dev/null' EXIT
# stubs/terminal.sh builds the stand-in first.
for _ in $(seq 600); do [ -e "$STATE/tty" ] && [ -e "$SILENT_PORT" ] && break; sleep 0.1; done
sleep 1

runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
LD_PRELOAD=$top/stubs/bin/ttyshim.so MONO_IOMAP=all timeout 900 mono "$runner" \
  tests/BCP7000.Tests/bin/Debug/net48/BCP7000.Tests.exe -parallel none -noshadow "$@"

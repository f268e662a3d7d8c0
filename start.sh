#!/usr/bin/env bash
# Builds ShiftBox and the device stand-in, joins them with a socat pseudo-terminal pair and starts
# the program under Mono with the stand-ins from stubs/. What it started ends when the window closes.
# The program's port is a setting: SHIFTBOX_PORT (default /dev/ttyUSB0).
set -euo pipefail
top="$(cd "$(dirname "$0")" && pwd)"
port="${SHIFTBOX_PORT:-/dev/ttyUSB0}"
device_end="/tmp/shiftbox-device-$$"
dotnet build "$top/src/ShiftBox.vbproj" -nologo -v q
dotnet build "$top/stubs/Device/Device.vbproj" -nologo -v q
gcc -shared -fPIC -O2 -o "$top/stubs/ptyfix/libptyfix.so" "$top/stubs/ptyfix/ptyfix.c" -ldl
export LD_PRELOAD="$top/stubs/ptyfix/libptyfix.so" FONTCONFIG_FILE="$top/stubs/fonts.conf" MONO_IOMAP=all
pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true' EXIT
socat "pty,raw,echo=0,link=$port" "pty,raw,echo=0,link=$device_end" &
pids+=($!)
while [ ! -e "$port" ] || [ ! -e "$device_end" ]; do sleep 0.1; done
mono "$top/stubs/Device/bin/Debug/net48/Device.exe" "$device_end" &
pids+=($!)
cd "$top/src/bin/Debug/net48"
mono ShiftBox.exe

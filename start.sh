#!/usr/bin/env bash
# Builds ShiftBox and starts it under Mono with the font stand-in from stubs/.
set -euo pipefail
top="$(cd "$(dirname "$0")" && pwd)"
dotnet build "$top/src/ShiftBox.vbproj" -nologo -v q
export FONTCONFIG_FILE="$top/stubs/fonts.conf" MONO_IOMAP=all
cd "$top/src/bin/Debug/net48"
mono ShiftBox.exe

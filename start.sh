#!/usr/bin/env bash
# Builds and starts the program with its stand-ins (on DISPLAY, or under Xvfb when there is none).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/LanroRen.vbproj -nologo -v q
export MONO_IOMAP=all
cd src/bin/Debug/net48
if [ -z "${DISPLAY:-}" ]; then exec xvfb-run -a -s "-screen 0 1280x800x24" mono LanroRen.exe; fi
exec mono LanroRen.exe

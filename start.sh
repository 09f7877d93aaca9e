#!/usr/bin/env bash
# Builds and starts the program with its stand-ins: two GSM modems on /dev/ttyUSB0 and
# /dev/ttyUSB1 (folders stubs/run/modem0 and modem1: sent.txt, inbox/), the web SMS gateway on
# port 8080 (folder stubs/run/web: accounts.txt, spool/<user>/, sent.txt), then the program (on
# DISPLAY, or under Xvfb when there is none).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/LanroRen.vbproj -nologo -v q
dotnet build stubs/modem/modem.vbproj -nologo -v q
dotnet build stubs/webgateway/webgateway.vbproj -nologo -v q
mkdir -p stubs/run/web
gcc -shared -fPIC -O2 -o stubs/run/libptyshim.so stubs/ptyshim.c -ldl
run="$PWD/stubs/run"
mono stubs/webgateway/bin/Debug/net48/webgateway.exe "$run/web" &
for i in 0 1; do
  mkdir -p "$run/modem$i/inbox"
  socat pty,raw,echo=0,link=/dev/ttyUSB$i EXEC:"mono $PWD/stubs/modem/bin/Debug/net48/modem.exe 35693803564380$i $run/modem$i" &
done
trap 'kill $(jobs -p) 2>/dev/null' EXIT
sleep 1
export MONO_IOMAP=all LD_PRELOAD="$run/libptyshim.so" http_proxy=http://127.0.0.1:8080
cd src/bin/Debug/net48
if [ -z "${DISPLAY:-}" ]; then xvfb-run -a -s "-screen 0 1280x800x24" mono LanroRen.exe; else mono LanroRen.exe; fi

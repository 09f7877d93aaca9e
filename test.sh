#!/usr/bin/env bash
# Installs what is missing (Debian's Mono, Xvfb, socat, a C compiler), builds the program, its
# stand-ins and its tests, and runs the tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
need=""
for p in mono-devel libmono-system-windows-forms4.0-cil libmono-sqlite4.0-cil xvfb xauth socat gcc; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
dotnet build tests/LanroRen.Tests/LanroRen.Tests.vbproj -nologo -v q
dotnet build stubs/modem/modem.vbproj -nologo -v q
dotnet build stubs/webgateway/webgateway.vbproj -nologo -v q
mkdir -p stubs/run && gcc -shared -fPIC -O2 -o stubs/run/libptyshim.so stubs/ptyshim.c -ldl
runner="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48"
cd tests/LanroRen.Tests/bin/Debug/net48
# The runner runs from beside the program, whose windows find their Data folder from the start path.
cp "$runner"/xunit.console.exe* "$runner"/xunit.runner.*.dll .
export MONO_IOMAP=all LD_PRELOAD="$PWD/../../../../../stubs/run/libptyshim.so"
set +e
xvfb-run -a mono xunit.console.exe LanroRen.Tests.dll -parallel none | tee /tmp/lanroren-tests.log
rc=${PIPESTATUS[0]}
set -e
grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' /tmp/lanroren-tests.log | tail -1 |
  awk -F'[:,] *' '{ printf "%d passed, %d failed, %d skipped\n", $2-$4-$6-$8, $4+$6, $8 }'
exit $rc

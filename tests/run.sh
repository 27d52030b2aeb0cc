#!/bin/bash
# Builds the program, the stand-ins and the tests, starts the back-end stand-in on 127.0.0.1
# and runs the tests under Xvfb with Mono.
set -e
cd "$(dirname "$0")/.."
ROOT=$PWD
export FONTCONFIG_FILE=$ROOT/fonts.conf
dotnet build -nologo -v q tests/Tests.vbproj
[ -d stubs/BackEnd ] && dotnet build -nologo -v q stubs/BackEnd/BackEnd.vbproj
OUT=$ROOT/tests/bin/Debug/net48
bash start.sh --fonts "$OUT"
# acrobat stand-in for the tests: records the file it is given instead of showing it
mkdir -p "$OUT/fakebin"
printf '#!/bin/sh\necho "$1" >> "%s/acrobat.log"\n' "$OUT" > "$OUT/fakebin/acrobat"
chmod +x "$OUT/fakebin/acrobat"
if [ -d stubs/BackEnd ]; then
  (cd stubs/BackEnd/bin/Debug/net48 && exec mono BackEnd.exe) & BE=$!
  trap 'kill $BE 2>/dev/null' EXIT
  sleep 2
fi
cd "$OUT"
# settings the tests save start afresh each run
rm -rf "$OUT/data"
XDG_DATA_HOME="$OUT/data" PATH="$OUT/fakebin:$PATH" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1400x1000x24" \
  mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" Tests.dll -parallel none

#!/bin/bash
# Builds and starts TermOrgs under Mono, with the back-end stand-in (stubs/BackEnd) on 127.0.0.1.
# "start.sh --fonts DIR" only lays the fonts PrintReport loads (c:\\windows\\fonts\\arial*.ttf) in DIR.
set -e
cd "$(dirname "$0")"
# the designers' "Microsoft Sans Serif" is drawn with Nimbus Sans (fonts.conf)
export FONTCONFIG_FILE=$PWD/fonts.conf
fonts() {
  mkdir -p "$1/c:/windows/fonts"
  for f in arial:Regular arialBD:Bold arialBI:BoldItalic; do
    cp /usr/share/fonts/truetype/liberation/LiberationSans-${f#*:}.ttf "$1/c:/windows/fonts/${f%%:*}.ttf"
    cp /usr/share/fonts/truetype/liberation/LiberationSans-${f#*:}.ttf "$1/c:\\\\windows\\\\fonts\\\\${f%%:*}.ttf"
  done
}
if [ "$1" = "--fonts" ]; then fonts "$2"; exit 0; fi
dotnet build -nologo -v q src/TermOrgs.vbproj
OUT=$PWD/src/bin/Debug/net48
fonts "$OUT"
if [ -d stubs/BackEnd ]; then
  dotnet build -nologo -v q stubs/BackEnd/BackEnd.vbproj
  (cd stubs/BackEnd/bin/Debug/net48 && exec mono BackEnd.exe) & BE=$!
  trap 'kill $BE 2>/dev/null' EXIT
  sleep 2
fi
# the host's PDF reader, "acrobat", is Debian's mupdf here
mkdir -p "$OUT/viewer" && ln -sf "$(command -v mupdf)" "$OUT/viewer/acrobat"
cd "$OUT" && PATH="$OUT/viewer:$PATH" MONO_IOMAP=all mono TermOrgs.exe

#!/bin/bash
# Starts the program under Mono (inside Xvfb where there is no display). The data folder
# (first argument, default /DENTALDATA: a path all in capitals, see the README) is made when
# missing: the two databases from the schema files in src/, and the folders the screens read,
# with blank chart symbols.
set -euo pipefail
cd "$(dirname "$0")"
data="${1:-/DENTALDATA}"
if [ ! -d "$data" ]; then
  mkdir -p "$data/face" "$data/dch"
  sqlite3 "$data/dentalrecords2012.mdb" < src/dentalrecords2012.sql
  sqlite3 "$data/denappt.mdb" < src/denappt.sql
  for c in NO AB CO MO DO EX RC OF MF DF CR PO PA IM AF IC TC RP VE RQ RT RN MD ZF PT RK; do
    for t in 11 12 13 14 15 16 17 18 21 22 23 24 25 26 27 28 31 32 33 34 35 36 37 38 41 42 43 44 45 46 47 48; do
      cp src/Resources/blank.png "$data/dch/$c$t.bmp"
      cp src/Resources/blank.png "$data/dch/${c}${t}O.bmp"
    done
  done
  echo "Data folder made: $data (pick it in the program's folder dialog)"
fi
exe=src/bin/Debug/net48/WindowsApplication1.exe
[ -f "$exe" ] || dotnet build src/WindowsApplication1.vbproj -nologo -v q
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then mono "$exe"; else xvfb-run -a mono "$exe"; fi

#!/usr/bin/env bash
# Starts CU2026 under Mono. When the default archive is missing it is created from the shipped
# schema, with the PDF templates beside it. Without a display the program runs under Xvfb.
set -e
cd "$(dirname "$0")/.."
bash scripts/install.sh
dotnet build 001_CU2026/src/CU2026.vbproj -nologo -v q
out=001_CU2026/src/bin/Debug/net48
# CommonApplicationData under Mono is /usr/share.
dir=/usr/share/ZallaFen/CU2026
if [ ! -f "$dir/DatiCU2026.mdb" ]; then
  mkdir -p "$dir"
  sqlite3 "$dir/DatiCU2026.mdb" < 001_CU2026/src/Database/DatiCU2026.sql
  cp -r 001_CU2026/src/Modelli "$dir/"
fi
export LANG=it_IT.UTF-8 MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a mono "$out/CU2026.exe" "$@"
else
  exec mono "$out/CU2026.exe" "$@"
fi

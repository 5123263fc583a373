#!/usr/bin/env bash
# Starts ElteVan under Mono: builds it, prepares a run folder outside the source tree holding the
# folder "\JalvoTro" and the start-up table "\JalvoTro\PCFENG.DBF" (under Mono a backslash is an
# ordinary character of a file name, see README), and runs the program there.
# Usage: ./start.sh [run folder]   (default: ~/ElteVan-run). Without a display it uses xvfb-run.
set -e
here=$(cd "$(dirname "$0")" && pwd)
run=${1:-$HOME/ElteVan-run}
dotnet build "$here/src/ElteVan.vbproj" -c Release -nologo -v q
mkdir -p "$run/\\JalvoTro" "$run/C:\\L2000Temp\\"
cp "$here"/src/bin/Release/net48/*.dll "$here"/src/bin/Release/net48/ElteVan.exe "$here"/src/bin/Release/net48/ElteVan.exe.config "$run"/
[ -f "$run/\\JalvoTro\\PCFENG.DBF" ] || cp "$here/run/PCFENG.DBF" "$run/\\JalvoTro\\PCFENG.DBF"
# the reports folder is "$run/Reports": the program names a report "<folder>\<name>.rpt"
mkdir -p "$run/Reports"
for f in "$here"/reports/*.rpt; do cp "$f" "$run/Reports\\$(basename "$f")"; done
cd "$run"
export LANG=en_GB.UTF-8   # dates are typed and stored day first (dd/mm/yyyy)
if [ -n "$DISPLAY" ]; then exec mono ElteVan.exe; else exec xvfb-run -a mono ElteVan.exe; fi

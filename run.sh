#!/usr/bin/env bash
# Builds the suite, installs it under run/ (drive C: is the folder run/C: and run/c:) and starts
# keirimenu.exe, or the program named on the command line with its argument: ./run.sh keirifd 1
set -euo pipefail
cd "$(dirname "$0")"
dotnet build kantankeiri.sln -nologo -v:q -clp:ErrorsOnly
inst="run/C:/Program Files/銀河シリーズ/かんたん経理"
mkdir -p "$inst" run/c:/Ginkeiri
cp bin/*.exe bin/*.dll "$inst/"
cp bin/*.csv bin/*.bmp run/ 2>/dev/null || true
bash stubs/pdfprinter.sh || echo "run.sh: no PDF printer; printing will not work" >&2
. stubs/env.sh
prog="${1:-keirimenu}"
[ $# -gt 0 ] && shift
cd run
exec mono "C:/Program Files/銀河シリーズ/かんたん経理/$prog.exe" "$@"

#!/usr/bin/env bash
# Builds the suite and runs its tests under Mono (and Xvfb when there is no display).
# PARTS=017* ./test.sh builds and tests those parts only; extra arguments go to the xunit runner.
set -euo pipefail
cd "$(dirname "$0")"
if [ -n "${PARTS:-}" ]; then proj=tests/Tests.vbproj; else proj=kantankeiri.sln; fi
dotnet build "$proj" -nologo -v:q -clp:ErrorsOnly ${PARTS:+-p:Parts=$PARTS}
. stubs/env.sh
out="${SuiteOut:-$PWD/}bin"
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
set +e
mono "$runner" "$out/Tests.dll" -noshadow -parallel none -xml "$out/results.xml" "$@"
rc=$?
set -e
python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as T
a = T.parse(sys.argv[1]).getroot().find("assembly")
print(f"{int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {a.get('skipped')} skipped")
PY
exit $rc

#!/usr/bin/env bash
# Builds the page and the tests, runs the tests under Mono (they start the real host) and
# closes with the line "N passed, N failed". Exits non-zero when a test fails.
set -uo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
"$top/host/install.sh" mono-devel
dotnet build "$top/src/App.vbproj" -nologo -v q || exit 1
dotnet build "$top/tests/Tests.vbproj" -nologo -v q || exit 1
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
results="$top/tests/bin/results.xml"
mono "$runner" "$top/tests/bin/Tests.dll" -nologo -xml "$results"
status=$?
python3 - "$results" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse(sys.argv[1]).getroot().find('assembly')
    print(f"{a.get('passed')} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed")
except Exception:
    print("0 passed, 1 failed")
PY
exit $status

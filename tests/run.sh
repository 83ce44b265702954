#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, then runs the tests under Mono (Xvfb for forms).
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build tests/LineWin.Tests/LineWin.Tests.vbproj -nologo -v q -clp:NoSummary
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
out=tests/LineWin.Tests/bin/Debug/results.xml
set +e
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/LineWin.Tests/bin/Debug/LineWin.Tests.dll -noshadow -xml "$out" "$@"
rc=$?
set -e
python3 - "$out" <<'PY' || true
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
print(f"{int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {int(a.get('skipped'))} skipped")
PY
exit $rc

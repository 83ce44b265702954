#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, then runs the tests under Mono (Xvfb for forms).
# Each test class runs in a process of its own: the program keeps its state (sign-in, online flags, code-list
# caches, background refreshes of a shown main window) in shared fields, which one class must not hand to the next.
# Arguments (e.g. -class LineWin.Tests.X) run only what they name, in one process.
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build tests/LineWin.Tests/LineWin.Tests.vbproj -nologo -v q -clp:NoSummary
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
dll=tests/LineWin.Tests/bin/Debug/LineWin.Tests.dll
out=tests/LineWin.Tests/bin/Debug/results
rm -rf "$out" && mkdir -p "$out"
rc=0
if [ $# -gt 0 ]; then
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$dll" -noshadow -xml "$out/all.xml" "$@" || rc=$?
else
  for c in $(grep -ho '^Public Class [A-Za-z0-9]*Tests\b' tests/LineWin.Tests/*.vb | awk '{print $3}' | sort); do
    # A class that hangs (a message box no test answers) is stopped after 10 minutes and counts as failed. A Mono
    # process that dies of a signal (the runtime's own crash, seen as a SIGSEGV while it compiles a service message's
    # XML serializer on a worker thread) runs the class once more.
    for try in 1 2; do
      r=0
      timeout -k 30 600 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$dll" -noshadow -xml "$out/$c.xml" -class "LineWin.Tests.$c" || r=$?
      if [ $try = 1 ] && [ $r -gt 128 ] && [ $r -ne 137 ]; then echo "$c: Mono died (exit $r), once more"; else break; fi
    done
    if [ $r -ne 0 ]; then rc=$r; echo "$c: exit $r"; fi
  done
fi
python3 - "$out" <<'PY' || true
import sys, glob, xml.etree.ElementTree as ET
p = f = s = 0
for x in glob.glob(sys.argv[1] + '/*.xml'):
    a = ET.parse(x).getroot().find('assembly')
    p += int(a.get('passed')); f += int(a.get('failed')) + int(a.get('errors', 0)); s += int(a.get('skipped'))
print(f"{p} passed, {f} failed, {s} skipped")
PY
exit $rc

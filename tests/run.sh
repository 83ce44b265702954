#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, then runs the tests under Mono (on one Xvfb display for forms where no DISPLAY is set).
# Each test class runs in a process of its own: the program keeps its state (sign-in, online flags, code-list
# caches, background refreshes of a shown main window) in shared fields, which one class must not hand to the next.
# Arguments (e.g. -class LineWin.Tests.X) run only what they name, in one process.
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
export LANG=en_GB.UTF-8 LC_ALL=en_GB.UTF-8  # the program builds day-first dates ("31/12/" & year) and reads them with the current culture
dotnet build tests/LineWin.Tests/LineWin.Tests.vbproj -nologo -v q -clp:NoSummary
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
dll=tests/LineWin.Tests/bin/Debug/LineWin.Tests.dll
out=tests/LineWin.Tests/bin/Debug/results
rm -rf "$out" && mkdir -p "$out"
rc=0; bad=
if [ -z "${DISPLAY:-}" ]; then
  # One Xvfb display for the whole run, stopped at its end. Its number is one whose lock file (/tmp/.X<n>-lock) no
  # other server holds: Xvfb takes the lock or stops, and a number taken is passed over (Xvfb -displayfd takes no lock:
  # in a network namespace of its own it took a number another run's server had). Xvfb, inheriting SIGUSR1 ignored,
  # signals its parent when ready (as in xvfb-run); -noreset: it does not start over (signalling again) after a class.
  n=0; xvfb=
  trap 'kill $xvfb 2>/dev/null && wait $xvfb 2>/dev/null || true' EXIT
  trap 'bereit=1' USR1
  while [ -z "$xvfb" ] && [ $n -lt 200 ]; do
    n=$((n + 1)); [ -e /tmp/.X$n-lock ] && continue
    bereit=0
    (trap '' USR1; exec Xvfb :$n -screen 0 1280x1024x24 -nolisten tcp -noreset) 2>"$out/Xvfb.log" &
    xvfb=$!
    while [ $bereit = 0 ] && kill -0 $xvfb 2>/dev/null; do sleep 0.1; done
    [ $bereit = 1 ] || xvfb=
  done
  [ -n "$xvfb" ] || { cat "$out/Xvfb.log"; echo "Xvfb gave no display"; exit 1; }
  trap - USR1
  export DISPLAY=:$n
fi
if [ $# -gt 0 ]; then
  mono "$runner" "$dll" -noshadow -xml "$out/all.xml" "$@" || rc=$?
else
  for c in $(grep -ho '^Public Class [A-Za-z0-9]*Tests\b' tests/LineWin.Tests/*.vb | awk '{print $3}' | sort); do
    # A class that hangs (a message box no test answers) is stopped after 5 minutes. A class that fails, hangs, or whose
    # Mono process dies of a signal (the runtime's own crash, seen as a SIGSEGV while it compiles a service message's
    # XML serializer on a worker thread), runs once more, and a Mono crash (SIGABRT/SIGSEGV) of that second run
    # once again (seen twice in a row at a class's start) (the program's background threads race the tests now and then under load: see the README); both outputs are kept in the log. Mono now and then
    # deadlocks unloading the tests' domain after the last test (a timer thread's abort ends in Environment.Exit): a process still there a minute
    # after "Finished" is stopped, and its class passes when its output names no failed test.
    for try in 1 2 3; do
      r=0; log="$out/$c.log"; fertig=0
      setsid timeout -k 30 300 mono "$runner" "$dll" -noshadow -xml "$out/$c.xml" -class "LineWin.Tests.$c" > "$log" 2>&1 &
      pid=$!
      while kill -0 $pid 2>/dev/null; do
        sleep 2
        grep -q "^  Finished:" "$log" && fertig=$((fertig + 2))
        if [ $fertig -gt 60 ]; then kill -TERM -- -$pid 2>/dev/null; break; fi
      done
      wait $pid || r=$?
      cat "$log"
      if [ $fertig -gt 60 ]; then
        if grep -q "\[FAIL\]" "$log"; then r=1; else echo "$c: passed; Mono hung unloading the tests' domain, stopped"; r=0; fi
      fi
      if { [ $try = 1 ] && [ $r -ne 0 ]; } || { [ $try = 2 ] && { [ $r = 134 ] || [ $r = 139 ]; }; }; then echo "$c: failed (exit $r), once more"; cp "$log" "$out/$c.$try.log"; rm -f "$out/$c.xml"
      else break; fi
    done
    if [ $r -ne 0 ]; then rc=$r; echo "$c: exit $r"; bad="$bad $c($r)"; fi
  done
fi
python3 - "$out" <<'PY' || true
import sys, glob, xml.etree.ElementTree as ET
p = f = s = 0
for x in glob.glob(sys.argv[1] + '/*.xml'):
    a = ET.parse(x).getroot().find('assembly')
    p += int(a.get('passed')); f += int(a.get('failed')) + int(a.get('errors', 0)); s += int(a.get('skipped'))
    for t in a.iter('test'):
        if t.get('result') == 'Fail':
            print('failed:', t.get('name'))
            for k in ('message', 'stack-trace'):  # the first lines of why, for a log that keeps only its tail
                for l in (t.findtext('failure/' + k) or '').strip().splitlines()[:6]: print('   ', l.strip()[:300])
print(f"{p} passed, {f} failed, {s} skipped")
PY
[ -z "$bad" ] || echo "classes failed:$bad"
exit $rc

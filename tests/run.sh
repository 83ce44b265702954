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
# Classes run side by side (TEST_JOBS, 3 unless set) where each can have a network namespace of its own (unshare, as
# root), since every class's stand-in server takes the port of app.config; elsewhere, or with arguments, one at a time.
# The tests spend most of their time waiting for the program's threads and timers, so on two cores this takes about a
# third of the time (41 minutes one at a time, 14 to 17 side by side, measured here).
jobs=${TEST_JOBS:-3}
if [ $# -gt 0 ] || { [ "$jobs" -gt 1 ] && ! unshare -n ip link set lo up 2>/dev/null; }; then jobs=1; fi
displays=()
if [ -z "${DISPLAY:-}" ]; then
  # One Xvfb display for each class running side by side (focus moving to another class's window would fire the
  # screens' focus events), for the whole run, stopped at its end. Its number is one whose lock file (/tmp/.X<n>-lock) no
  # other server holds: Xvfb takes the lock or stops, and a number taken is passed over (Xvfb -displayfd takes no lock:
  # in a network namespace of its own it took a number another run's server had). Xvfb, inheriting SIGUSR1 ignored,
  # signals its parent when ready (as in xvfb-run); -noreset: it does not start over (signalling again) after a class.
  n=0; xvfbs=()
  trap 'kill ${xvfbs[*]} 2>/dev/null && wait ${xvfbs[*]} 2>/dev/null || true' EXIT
  trap 'bereit=1' USR1
  while [ ${#displays[@]} -lt "$jobs" ] && [ $n -lt 200 ]; do
    n=$((n + 1)); [ -e /tmp/.X$n-lock ] && continue
    bereit=0
    (trap '' USR1; exec Xvfb :$n -screen 0 1280x1024x24 -nolisten tcp -noreset) 2>>"$out/Xvfb.log" &
    x=$!
    while [ $bereit = 0 ] && kill -0 $x 2>/dev/null; do sleep 0.1; done
    if [ $bereit = 1 ]; then xvfbs+=($x); displays+=(:$n); fi
  done
  [ ${#displays[@]} -eq "$jobs" ] || { cat "$out/Xvfb.log"; echo "Xvfb gave no display"; exit 1; }
  trap - USR1
  export DISPLAY=${displays[0]}
fi
if [ $# -gt 0 ]; then
  mono "$runner" "$dll" -noshadow -xml "$out/all.xml" "$@" || rc=$?
else
  # Each class has its own HOME (Mono's registry, My Documents) and temporary folder (some tests keep their files under
  # a fixed name there), and the display of the place it runs in.
  # A class that hangs (a message box no test answers) is stopped after 5 minutes, its threads' stacks first written to its log (SIGQUIT). A class that fails, hangs, or whose
  # Mono process dies of a signal (the runtime's own crash, seen as a SIGSEGV while it compiles a service message's
  # XML serializer on a worker thread), runs up to twice more (the program's background threads race the tests now and
  # then under load, seen twice in a row for VauceriForm's save with classes side by side: see the README); all outputs are kept in the log. Mono now and then
  # deadlocks, crashes or fails unloading the tests' domain after the last test (a timer thread's abort ends in Environment.Exit, "Finalization of
  # domain timed out"): a process still there a minute after "Finished" is stopped, and such a class passes when its output names no failed test.
  klasa() {
    local c=$1 try r log fertig pid
    local pre=(env HOME="$PWD/$out/home/$c" TMPDIR="$PWD/$out/home/$c/tmp" DISPLAY="$2")
    if [ "$jobs" -gt 1 ]; then pre=(unshare -n sh -c 'ip link set lo up && exec "$@"' x "${pre[@]}"); fi
    mkdir -p "$out/home/$c/tmp"
    for try in 1 2 3; do
      r=0; log="$out/$c.log"; fertig=0
      setsid timeout -s QUIT -k 30 300 "${pre[@]}" mono "$runner" "$dll" -noshadow -xml "$out/$c.xml" -class "LineWin.Tests.$c" > "$log" 2>&1 &
      pid=$!
      while kill -0 $pid 2>/dev/null; do
        sleep 2
        grep -q "^  Finished:" "$log" && fertig=$((fertig + 2))
        if [ $fertig -gt 60 ]; then kill -TERM -- -$pid 2>/dev/null || true; break; fi
      done
      wait $pid || r=$?
      cat "$log" >> "$out/$c.out"
      if [ $fertig -gt 60 ] || { [ $r -ne 0 ] && grep -q "^  Finished:" "$log"; }; then
        if grep -q "\[FAIL\]" "$log"; then r=1; else echo "$c: passed; Mono hung or ended (exit $r) unloading the tests' domain" >> "$out/$c.out"; r=0; fi
      fi
      if [ $try -lt 3 ] && [ $r -ne 0 ]; then echo "$c: failed (exit $r), once more" >> "$out/$c.out"; cp "$log" "$out/$c.$try.log"; rm -f "$out/$c.xml"
      else break; fi
    done
    echo $r > "$out/$c.rc"
  }
  # Prints each class's output, and counts its exit, once the class is over.
  fertige() {
    local f c r
    for f in "$out"/*.rc; do
      [ -e "$f" ] || continue
      c=$(basename "$f" .rc); r=$(cat "$f"); rm -f "$f"
      cat "$out/$c.out"
      if [ "$r" -ne 0 ]; then rc=$r; echo "$c: exit $r"; bad="$bad $c($r)"; fi
    done
  }
  pids=(); platz=()
  for c in $(grep -ho '^Public Class [A-Za-z0-9]*Tests\b' tests/LineWin.Tests/*.vb | awk '{print $3}' | sort); do
    # The first place (and its display) whose class is over.
    while :; do
      frei=
      for ((i = 0; i < jobs; i++)); do
        if [ -z "${platz[$i]:-}" ] || ! kill -0 "${platz[$i]}" 2>/dev/null; then frei=$i; break; fi
      done
      [ -n "$frei" ] && break
      sleep 1; fertige
    done
    fertige
    klasa "$c" "${displays[$frei]:-$DISPLAY}" &
    platz[$frei]=$!; pids+=($!)
  done
  for p in "${pids[@]}"; do wait "$p" || true; done
  fertige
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

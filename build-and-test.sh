#!/usr/bin/env bash
# Builds the dongle stand-in and, through the test project, SPMIDongle, SMB1380GUI and the other
# stand-ins, then runs the tests under Mono with xunit's console runner inside xvfb-run.
set -euo pipefail
cd "$(dirname "$0")"
make -C stubs/dongle
dotnet build tests/Tests.vbproj -c Release -nologo -v q
out=tests/bin/Release/net48
rm -f "$out"/results-*.xml
# One runner per test class, so that a class starts from a fresh program. The verdict comes from
# the results files, written when a class's last test ends; a runner that has not shut down 30 s
# after writing its file, or that runs past 10 minutes, is stopped.
# A class whose runner died before writing its results (Mono's X11 layer now and then aborts)
# runs once more.
for f in tests/*Tests.vb tests/*Tests.vb; do
  cls=Tests.$(basename "$f" .vb)
  xml="$out/results-$cls.xml"
  [ -s "$xml" ] && continue
  MONO_IOMAP=all timeout 600 xvfb-run -a mono "$out/xunit/xunit.console.exe" "$out/Tests.dll" -noshadow -class "$cls" -xml "$xml" &
  runner=$!
  while kill -0 "$runner" 2>/dev/null && [ ! -s "$xml" ]; do sleep 1; done
  for _ in $(seq 30); do kill -0 "$runner" 2>/dev/null && sleep 1; done
  pkill -f "xunit.console.exe $out/Tests.dll -noshadow -class $cls " || true
  wait "$runner" || true
  [ -s "$xml" ] || echo "$cls: no results (the runner hung or crashed)"
done
python3 - tests/*Tests.vb <<'PY'
import os, sys, xml.etree.ElementTree as ET
passed = failed = skipped = 0
for f in sys.argv[1:]:
    xml = f"tests/bin/Release/net48/results-Tests.{os.path.basename(f)[:-3]}.xml"
    if not os.path.exists(xml) or not os.path.getsize(xml):
        failed += 1
        continue
    a = ET.parse(xml).getroot().find("assembly")
    passed += int(a.get("passed")); skipped += int(a.get("skipped"))
    failed += int(a.get("failed")) + int(a.get("errors", 0))
print(f"{passed} passed, {failed} failed, {skipped} skipped")
sys.exit(1 if failed or not passed else 0)
PY

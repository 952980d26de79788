#!/usr/bin/env bash
# Builds the dongle stand-in and, through the test project, SPMIDongle, SMB1380GUI and the other
# stand-ins, then runs the tests under Mono with xunit's console runner inside xvfb-run.
set -euo pipefail
cd "$(dirname "$0")"
make -C stubs/dongle
dotnet build tests/Tests.vbproj -c Release -nologo -v q
out=tests/bin/Release/net48
MONO_IOMAP=all xvfb-run -a mono "$out/xunit/xunit.console.exe" "$out/Tests.dll" -noshadow -xml "$out/results.xml"
python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find("assembly")
print(f"{a.get('passed')} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {a.get('skipped')} skipped")
PY

#!/bin/bash
# Builds the whole suite into bin/ and runs the tests under Mono (with Xvfb for the forms).
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build Suite.sln -v q -nologo -clp:ErrorsOnly
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
xml=$(mktemp)
status=0
xvfb-run -a -s "-screen 0 1280x1024x24" env LD_PRELOAD="$PWD/bin/libiomap.so" mono "$runner" bin/Tests.dll -noshadow -parallel none -xml "$xml" "$@" || status=$?
python3 - "$xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
for t in a.iter('test'):
    if t.get('result') == 'Fail':
        print('FAILED:', t.get('name'))
print(f"Tests: {a.get('passed')} passed, {a.get('failed')} failed, {a.get('skipped')} skipped")
PY
exit $status

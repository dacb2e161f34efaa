#!/bin/bash
# Builds the whole suite into bin/ and runs the tests under Mono (with Xvfb for the forms), with the path
# shim loaded. ePayment's browser test gets a display of its own, with no other test's windows over it.
# The tests run with a home of their own (a fresh temp folder seeded by build/monoenv.sh, with the NuGet cache
# linked), so that no Mono registry of the user's home changes a result.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build Suite.sln -v q -nologo -clp:ErrorsOnly
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
nuget=~/.nuget
export HOME=$(mktemp -d)
trap 'rm -rf "$HOME"' EXIT
ln -s "$nuget" "$HOME/.nuget"
source build/monoenv.sh
xml1=$(mktemp) xml2=$(mktemp)
status=0
run() { xvfb-run -a -s "-screen 0 1280x1024x24" env LD_PRELOAD="$PWD/bin/libiomap.so" mono "$runner" bin/Tests.dll -noshadow -parallel none "$@" || status=$?; }
run -noclass Tests.ePaymentTests -xml "$xml1"
run -class Tests.ePaymentTests -xml "$xml2"
python3 - "$xml1" "$xml2" <<'PY'
import sys, xml.etree.ElementTree as ET
counts = {'passed': 0, 'failed': 0, 'skipped': 0}
for f in sys.argv[1:]:
    a = ET.parse(f).getroot().find('assembly')
    for k in counts:
        counts[k] += int(a.get(k))
    for t in a.iter('test'):
        if t.get('result') == 'Fail':
            print('FAILED:', t.get('name'))
print(f"Tests: {counts['passed']} passed, {counts['failed']} failed, {counts['skipped']} skipped")
PY
exit $status

#!/usr/bin/env bash
# Builds every part, then runs the xunit tests under Mono and a virtual display; ends with "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build oziTarget.sln -nologo -v q || exit 1
bin=tests/oziTarget.Tests/bin/Debug/net48
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)
cp "$runner"/xunit.* "$bin"/
rm -f "$bin/results.xml"
export MONO_IOMAP=all
# A home of its own per run: the settings file the tests save starts fresh and no other run writes to it.
home=$(mktemp -d)
(cd "$bin" && HOME="$home" timeout 1200 xvfb-run -a mono xunit.console.exe oziTarget.Tests.dll -parallel none -noappdomain -xml results.xml "$@")
rc=$?
python3 - "$bin/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try: a = ET.parse(sys.argv[1]).getroot().find('assembly')
except Exception: a = None
print('%s passed, %s failed' % ((a.get('passed'), int(a.get('failed')) + int(a.get('errors'))) if a is not None else (0, 1)))
PY
exit $rc

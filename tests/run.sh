#!/bin/bash
# Builds the program and the tests, then runs the tests under Mono (with a virtual display when none is set).
set -e
cd "$(dirname "$0")/.."
dotnet build tests/KRGD23.Tests/KRGD23.Tests.vbproj -nologo -v q
export MONO_IOMAP=all XML=/tmp/krgd-tests-$$.xml
cd tests/KRGD23.Tests/bin/Debug/net48
# The runner sits beside the program, so Application.StartupPath is the program's folder as in a real start.
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.* .
CMD="mono xunit.console.exe KRGD23.Tests.dll -noshadow -parallel none -xml $XML"
set +e
if [ -z "$DISPLAY" ]; then xvfb-run -a -s "-screen 0 1280x1024x24" $CMD; else $CMD; fi
RC=$?
python3 - <<'PY'
import os, xml.etree.ElementTree as ET
a = ET.parse(os.environ['XML']).getroot().find('assembly')
print(f"{a.get('passed')} passed, {a.get('failed')} failed, {a.get('skipped')} skipped")
PY
exit $RC

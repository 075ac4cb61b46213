#!/usr/bin/env bash
# Builds everything and runs the tests under Mono; ends with the line 'N passed, N failed'.
set -eu
cd "$(dirname "$0")"
./build.sh
export MONO_IOMAP=all
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)/xunit.console.exe
xml=$(mktemp)
status=0
mono "$runner" tests/WwwTests/bin/Debug/net48/WwwTests.dll -parallel none -noshadow -xml "$xml" "$@" || status=$?
python3 - "$xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find("assembly")
print(f"{a.get('passed')} passed, {int(a.get('failed')) + int(a.get('errors'))} failed")
PY
exit $status

#!/bin/bash
# Builds the program and the tests, then runs the tests under Mono inside Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
log=$(mktemp)
if ! dotnet build tests/WindowsApplication1.Tests/WindowsApplication1.Tests.vbproj -nologo > "$log" 2>&1; then
  grep -E "error|Build FAILED" "$log" | sort -u; exit 1
fi
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48 | head -1)
export MONO_IOMAP=all
xml=$(mktemp)
status=0
xvfb-run -a mono "$runner/xunit.console.exe" tests/WindowsApplication1.Tests/bin/Debug/net48/WindowsApplication1.Tests.dll -noappdomain -parallel none -xml "$xml" "$@" || status=$?
python3 - "$xml" <<'PY'
import sys, xml.etree.ElementTree as E
a = E.parse(sys.argv[1]).getroot().find("assembly")
print("%s passed, %s failed, %s skipped" % (a.get("passed"), int(a.get("failed")) + int(a.get("errors")), a.get("skipped")))
PY
exit $status

#!/usr/bin/env bash
# Builds everything (the program, the maker's library, the stand-ins, the tests) and runs the tests
# under Mono. Needs an X display (DISPLAY); .ci/run starts Xvfb for it.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build ElnoTix.slnx -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
out=tests/ElnoTix.Tests/bin/Debug/net48
set +e
MONO_IOMAP=all mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  "$out/ElnoTix.Tests.dll" -noappdomain -parallel none -xml "$out/results.xml"
rc=$?
set -e
python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find("assembly")
print("%s passed, %s failed" % (a.get("passed"), int(a.get("failed")) + int(a.get("errors", "0"))))
PY
exit $rc

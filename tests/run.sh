#!/usr/bin/env bash
# Builds the program and its tests, starts the device stand-ins, and runs every test under Mono and
# Xvfb with a fresh HOME (a fresh install: no settings, no registry). Prints 'N passed, N failed'.
set -u
cd "$(dirname "$0")/.."
dotnet build tests/JalneTix.Tests/JalneTix.Tests.vbproj -v q -nologo || exit 1
out=tests/JalneTix.Tests/bin/Debug/net48
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)
export HOME=$(mktemp -d)
xvfb-run -a mono "$runner/xunit.console.exe" "$out/JalneTix.Tests.dll" -noshadow -parallel none -xml "$HOME/results.xml"
rc=$?
python3 - "$HOME/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse(sys.argv[1]).getroot().find("assembly")
    print(f"{a.get('passed')} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed")
except Exception:
    print("0 passed, 1 failed")
PY
exit $rc

#!/usr/bin/env bash
# Builds the program and its tests, starts the device stand-ins, and runs every test under Mono and
# Xvfb with a fresh HOME (a fresh install: no settings, no registry). Prints 'N passed, N failed'.
set -u
cd "$(dirname "$0")/.."
dotnet build tests/JalneTix.Tests/JalneTix.Tests.vbproj -v q -nologo || exit 1
# The device stand-ins: a v63 tester and 964 switch units on ports 5600 to 5671.
. stubs/devices.sh 5600 v63 964 || exit 1
trap stop_devices EXIT
out=tests/JalneTix.Tests/bin/Debug/net48
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)
export HOME=$(mktemp -d) PDF_OUT=$(mktemp -d)
# The printer stand-in: CUPS with its PDF printer as the default printer, writing to $PDF_OUT.
bash stubs/printer.sh "$PDF_OUT" || exit 1
xvfb-run -a env LD_PRELOAD="$JALNETIX_PRELOAD" mono "$runner/xunit.console.exe" "$out/JalneTix.Tests.dll" -noshadow -parallel none -xml "$HOME/results.xml"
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

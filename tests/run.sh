#!/usr/bin/env bash
# Builds the FTDI stand-in, the program and its tests, then runs the tests under Xvfb:
# all of them with the stand-in in place of the driver, then those that need the driver missing.
set -uo pipefail
cd "$(dirname "$0")/.."
gcc -shared -fPIC -O2 -Wall -o stubs/libftd2xx.so stubs/ftd2xx_stub.c || exit 1
dotnet build tests/BitBangingTest.Tests.vbproj -nologo -v quiet || exit 1

runner="$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
tests=tests/bin/Debug/net48/BitBangingTest.Tests.dll
mkdir -p tests/TestResults
# Each test starts the program on a thread of its own; Mono's X input method support crashes
# when forms come and go on several threads, so it is turned off.
xunit() {
  xvfb-run -a -s "-screen 0 1280x1024x24" env MONO_WINFORMS_XIM_STYLE=disabled "$@"
}
xunit LD_LIBRARY_PATH="$PWD/stubs" mono "$runner" "$tests" -parallel none -noappdomain \
  -notrait Driver=Missing -xml tests/TestResults/stand-in.xml
xunit LD_LIBRARY_PATH= mono "$runner" "$tests" -parallel none -noappdomain \
  -trait Driver=Missing -xml tests/TestResults/no-driver.xml

python3 - <<'PY'
import sys, xml.etree.ElementTree as ET
passed = failed = 0
for f in ("stand-in", "no-driver"):
    try:
        for a in ET.parse(f"tests/TestResults/{f}.xml").getroot().iter("assembly"):
            passed += int(a.get("passed")); failed += int(a.get("failed")) + int(a.get("errors", 0))
    except (OSError, ET.ParseError):
        failed += 1
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed or not passed else 0)
PY

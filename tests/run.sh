#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono on a display
# (a virtual one from xvfb-run when $DISPLAY is not set).
set -eo pipefail
cd "$(dirname "$0")"
if [ -z "$DISPLAY" ]; then exec xvfb-run -a -s "-screen 0 1280x1024x24" bash run.sh "$@"; fi
dotnet build Logon.Tests.vbproj -nologo -v q
cd bin/Debug/net48
rm -f sonuc.xml
# The runner sits beside Logon.exe, so that the program's folder (My.Application.Info) is this one.
cp -u ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/*.* .
MONO_IOMAP=all LANG=tr_TR.UTF-8 timeout 1800 mono xunit.console.exe \
    Logon.Tests.dll -noshadow -noappdomain -xml sonuc.xml "$@" || true
python3 - <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse("sonuc.xml").getroot().find("assembly")
passed, failed = int(a.get("passed")), int(a.get("failed")) + int(a.get("errors"))
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed or not passed else 0)
PY

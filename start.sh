#!/usr/bin/env bash
# Starts Kütüphanem on the display in $DISPLAY, building it first when needed.
set -e
cd "$(dirname "$0")"
bash yazici.sh
cd src
dotnet build Logon.vbproj -nologo -v q
cd bin/Debug/net48
MONO_IOMAP=all LANG=tr_TR.UTF-8 exec mono Logon.exe

#!/bin/sh
# Starts Türkler under Mono on Xvfb, from the working folder .run/, in which link-dbs.sh makes
# C:\WINDOWS\system32\Dbs lead to Dbs/.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build -nologo -v q "$here/src/Trkler.vbproj"
"$here/link-dbs.sh" "$here/.run"
cd "$here/.run"
MONO_IOMAP=all exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$here/src/bin/Debug/net48/Trkler.exe"

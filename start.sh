#!/bin/sh
# Starts Türkler under Mono on Xvfb. With MONO_IOMAP=all, Mono looks up C:\WINDOWS\system32\Dbs as
# C:/WINDOWS/system32/Dbs below the working folder: that folder is .run/, whose link leads to Dbs/.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build -nologo -v q "$here/src/Trkler.vbproj"
mkdir -p "$here/.run/C:/WINDOWS/system32"
ln -sfn "$here/Dbs" "$here/.run/C:/WINDOWS/system32/Dbs"
cd "$here/.run"
MONO_IOMAP=all exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$here/src/bin/Debug/net48/Trkler.exe"

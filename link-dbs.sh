#!/bin/sh
# Makes Dbs/ reachable as C:\WINDOWS\system32\Dbs from the working folder given as $1, under Mono.
# With MONO_IOMAP=all, Mono looks C:\WINDOWS\system32\Dbs\x up as C:/WINDOWS/system32/Dbs/x; a Mono
# that ignores MONO_IOMAP, as Debian's 6.8 does, takes the whole path as one file name. Links for
# both lead to Dbs/.
set -e
mkdir -p "$1/C:/WINDOWS/system32"
to=$(cd "$1" && pwd)
dbs=$(cd "$(dirname "$0")/Dbs" && pwd)
ln -sfn "$dbs" "$to/C:/WINDOWS/system32/Dbs"
cd "$dbs"
find . -type f | while IFS= read -r f; do
    f=${f#./}
    ln -sfn "$dbs/$f" "$to/C:\\WINDOWS\\system32\\Dbs\\$(printf '%s' "$f" | tr / '\\')"
done

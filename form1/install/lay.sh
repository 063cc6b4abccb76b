#!/bin/sh
# Lays the install folder that Form1 reads, C:\Program Files\Yahtzee\, into the folder given.
# Under Mono on Linux such a path is one file name in the working folder, backslashes included.
dest=$(cd "$1" && pwd)
cd "$(dirname "$0")"
for f in Image/* Sound/*; do
    cp "$f" "$dest/C:\\Program Files\\Yahtzee\\$(echo "$f" | tr / '\\')"
done

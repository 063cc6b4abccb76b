#!/bin/sh
# Builds and starts a game: ./start.sh starts the Dutch game (src/, MainFrm), ./start.sh form1
# Form1's game, with the install folder it reads laid beside it.
# It runs on the user's display, or on an Xvfb display when there is none.
set -e
cd "$(dirname "$0")"
project=${1:-src}
dotnet build "$project"
[ "$project" = form1 ] && form1/install/lay.sh form1/bin/Debug/net48
cd "$project/bin/Debug/net48"
if [ -n "$DISPLAY" ]; then exec mono Yahtzee.exe; else exec xvfb-run -a mono Yahtzee.exe; fi

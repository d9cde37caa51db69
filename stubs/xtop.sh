#!/bin/sh
# Stand-in for xtop, the main process of the CAD program that CREOShooter ends on each shot.
# It runs an executable file named xtop (a copy of sleep) until that is killed, and does nothing else.
dir=$(mktemp -d)
cp "$(command -v sleep)" "$dir/xtop"
"$dir/xtop" infinity
rm -r "$dir"

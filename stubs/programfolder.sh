#!/bin/sh
# Lays out the program folder C:\NordeTec\ as Mono reads it on Linux, with the stand-in scripts
# from stubs/NordeTec/, then runs the given command from the updater's build folder. Mono runs
# C:\NordeTec\x.bat as /NordeTec/x.bat, and changes into the working folder C:\NordeTec\ as the
# folder "C:/NordeTec\" under the current directory: the updater's and the tests' build folders
# hold that folder as a link to /NordeTec, so both meet.
set -e
top=$(cd "$(dirname "$0")/.." && pwd)
mkdir -p /NordeTec
cp "$top"/stubs/NordeTec/*.bat /NordeTec/
for project in src tests; do
    mkdir -p "$top/$project/bin/Debug/net48/C:"
    ln -sfn /NordeTec "$top/$project/bin/Debug/net48/C:/NordeTec\\"
done
cd "$top/src/bin/Debug/net48"
exec "$@"

#!/bin/bash
# Builds the C stand-ins for the programs' Windows Declares (user32, kernel32, tapi32) with gcc
# into each folder given, beside the program, where its App.exe.config maps them (dllmap).
# Usage: stubs/native/build.sh DIR...   (default: every built program and test output folder)
set -e
here="$(cd "$(dirname "$0")" && pwd)"
root="$(cd "$here/../.." && pwd)"
dirs=("$@")
if [ ${#dirs[@]} -eq 0 ]; then
    for d in "$root"/001_App/src/bin/*/net48 "$root"/002_App/src/bin/*/net48 "$root"/tests/*/bin/*/net48; do
        [ -d "$d" ] && dirs+=("$d")
    done
fi
for d in "${dirs[@]}"; do
    mkdir -p "$d"
    for lib in user32 kernel32 tapi32; do
        gcc -shared -fPIC -O2 -Wall -o "$d/lib$lib.so" "$here/$lib.c"
    done
    echo "native stand-ins built in $d"
done

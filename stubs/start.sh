#!/bin/sh
# Lays out a folder with the drives C: and z: from stubs/ (with MONO_IOMAP=all, C:\... is ./C:/...),
# prints where, and starts the built program there with the stand-ins of stubs/ on PATH.
# Usage: stubs/start.sh [path of UpdateSysInfo.exe]
set -e
stubs=$(cd "$(dirname "$0")" && pwd)
exe=$(realpath "${1:-$stubs/../src/bin/Debug/net48/UpdateSysInfo.exe}")
dir=$(mktemp -d)
cp -r "$stubs/C:" "$stubs/z:" "$dir"
echo "Drives C: and z: laid out in $dir"
cd "$dir"
PATH="$stubs:$PATH" MONO_IOMAP=all exec mono "$exe"

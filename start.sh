#!/usr/bin/env bash
# Starts SrvApi as a user would, on the stand-in fax engine (build it first: bash build.sh).
# The engine's folder is $SFCS_FOLDER, by default ~/sfcs; its RUN folder is made when missing,
# as the engine makes it on its first start.
set -euo pipefail
bin="$(cd "$(dirname "$0")" && pwd)/SrvApi/bin/Debug/net48"
export SFCS_FOLDER="${SFCS_FOLDER:-$HOME/sfcs}"
export MONO_IOMAP=all
mkdir -p "$SFCS_FOLDER/RUN"
cd "$bin"
# ./SrvApi is a copy of the Mono runtime, so that the process carries the program's name and the
# program's check against a second running copy sees it.
if [ -n "${DISPLAY:-}" ]; then
    exec ./SrvApi SrvApi.exe
fi
exec xvfb-run -a ./SrvApi SrvApi.exe

#!/usr/bin/env bash
# Builds SrvApi, its interop layers and the stand-ins, and runs the tests, installing what a new
# machine lacks.
set -euo pipefail
cd "$(dirname "$0")"

packages="mono-complete gcc xvfb xdotool fonts-ipafont-gothic e2fsprogs"
if ! dpkg -s $packages >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y $packages
fi

dotnet build SrvApi.slnx
tests=tests/SrvApi.Tests/bin/Debug/net48
for bin in SrvApi/bin/Debug/net48 $tests; do
    # A copy of the Mono runtime named as the program: see start.sh.
    cp --remove-destination /usr/bin/mono-sgen $bin/SrvApi
    # The stand-in of KERNEL32's GetPrivateProfileStringA, where Mono looks for it.
    gcc -shared -fPIC -O2 -Wall -o $bin/libKERNEL32.so stubs/kernel32/kernel32.c
done

runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
# The tests show the window on a display of their own, and keep the program's settings (Mono's
# registry, under $HOME) apart from the user's.
export HOME=$(mktemp -d)
export MONO_IOMAP=all
xvfb-run -a mono $runner $tests/SrvApi.Tests.dll -parallel none -noshadow

#!/usr/bin/env bash
# Builds SrvApi, its interop layers and the stand-ins, installing what a new machine lacks.
set -euo pipefail
cd "$(dirname "$0")"

if ! command -v mono >/dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete
fi

dotnet build SrvApi.slnx

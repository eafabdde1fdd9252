#!/bin/bash
# Installs what the build, the tests and the start need, builds both parts and runs their tests.
set -euo pipefail
cd "$(dirname "$0")"
packages="mono-complete mono-fastcgi-server4 nginx-light xvfb"
if ! dpkg -s $packages >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y $packages
fi
dotnet test 001_ValbeLix/tests
xvfb-run -a dotnet test 002_LorreVia/tests

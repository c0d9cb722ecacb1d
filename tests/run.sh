#!/bin/bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono and Xvfb.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/IPCammanager.Tests.vbproj
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
PATH="$PWD/stubs:$PATH" MONO_IOMAP=all xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/bin/Debug/net48/IPCammanager.Tests.dll -parallel none -noshadow "$@"

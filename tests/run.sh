#!/bin/bash
# Builds everything, then runs all tests under Mono inside Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build HCPdll.slnx -v q -nologo
packages="${NUGET_PACKAGES:-$HOME/.nuget/packages}"
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
    tests/bin/Debug/net48/HCPdll.Tests.dll -parallel none -noshadow -noappdomain

#!/usr/bin/env bash
# Builds WDay, ATRestore and the tests, and runs the tests under Mono on a virtual X display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/WDay.Tests/WDay.Tests.vbproj
MONO_IOMAP=all xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
  tests/WDay.Tests/bin/Debug/net48/WDay.Tests.dll -parallel none

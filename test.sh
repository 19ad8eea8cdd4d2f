#!/usr/bin/env bash
# Builds everything and runs all tests under Mono, with the stand-ins (README). Needs a display.
source "$(dirname "$0")/stubs/standins.sh"
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe tests/bin/Debug/net48/tests.dll -noshadow -parallel none

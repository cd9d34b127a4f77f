#!/bin/sh
# Runs the test assembly with xunit's console runner under Mono on a virtual display.
cd "$(dirname "$0")/RentalDVD.Tests/bin/Debug/net48" || exit 1
MONO_IOMAP=all xvfb-run -a mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" RentalDVD.Tests.dll -parallel none "$@"

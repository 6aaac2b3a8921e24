#!/usr/bin/env bash
# Builds the program and its tests and runs the tests under Mono (needs a display: DISPLAY set,
# or run through xvfb-run). The runner is copied beside the tests, so that the program finds its
# db and resource folders there, as it finds them beside its exe.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/MatrixV3.Tests/MatrixV3.Tests.vbproj -nologo -v q -clp:ErrorsOnly
out=tests/MatrixV3.Tests/bin/Debug/net48
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.* "$out/"
cd "$out"
# the tests end their window thread themselves; should a window still wait for an answer, the run
# ends after ten minutes all the same
MONO_IOMAP=all timeout -k 10 600 mono xunit.console.exe MatrixV3.Tests.dll -noappdomain -parallel none "$@"

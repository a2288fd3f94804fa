#!/usr/bin/env bash
# Builds both programs, their tests and the stand-ins, then runs both test suites under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build HD48TCAL/tests/HD48TCAL.Tests.vbproj -nologo -v q
dotnet build HD9008/tests/HD9008.Tests.csproj -nologo -v q
# The stand-ins build on their first start; the test process needs the modem-line library loaded.
bash stubs/update-server.sh >/dev/null
bash stubs/transmitter.sh >/dev/null
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
MONO_IOMAP=all LD_PRELOAD="$PWD/stubs/bin/libmodemlines.so" xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono "$runner" HD48TCAL/tests/bin/Debug/net48/HD48TCAL.Tests.dll HD9008/tests/bin/Debug/net48/HD9008.Tests.dll -noshadow

#!/bin/bash
# Builds the program and its tests (Release, into src/bin/Release/net48, the test program folder)
# and runs the tests there under Mono and Xvfb.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/FreeZvit.Tests/FreeZvit.Tests.vbproj -c Release -nologo -v q
cd src/bin/Release/net48
LANG=uk_UA.UTF-8 MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono xunit.console.exe FreeZvit.Tests.dll -noappdomain -noshadow -parallel none "$@"

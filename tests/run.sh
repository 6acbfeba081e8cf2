#!/bin/bash
# Builds the program and its tests (Release, into src/bin/Release/net48, the test program folder)
# and runs the tests there under Mono and Xvfb.
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/FreeZvit.Tests/FreeZvit.Tests.vbproj -c Release -nologo -v q
cd src/bin/Release/net48
LANG=uk_UA.UTF-8 MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono xunit.console.exe FreeZvit.Tests.dll -noappdomain -noshadow -parallel none "$@" | tee xunit.log
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/echo "tests: $((\1-\3-\2)) passed, $((\3+\2)) failed"/p' xunit.log | bash

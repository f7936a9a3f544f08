#!/bin/sh
# Builds the three programs and their tests into out/, then runs the tests there.
# The tests open windows: run it under an X display, e.g. `xvfb-run -a tests/run.sh`.
set -e
cd "$(dirname "$0")/.."
dotnet build OGCalculator2006.slnx
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
cd out/tests
# One runner a test assembly: Mono's WinForms does not survive a second AppDomain in one process.
# The code's End stops a runner at once with exit code 0, so a missing report counts as a failure.
for t in OGCalculator2006.Tests Modulos.Tests; do
  rm -f "$t.xml"
  MONO_IOMAP=all mono "$runner" "$t.exe" -noshadow -xml "$t.xml"
  test -s "$t.xml" || { echo "$t: the test run ended before its report" >&2; exit 1; }
done

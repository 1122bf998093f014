#!/usr/bin/env bash
# Builds the solution and runs the xunit tests under Mono and Xvfb; ends with 'N passed, N failed'.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build PROEVOEditeur2013.sln -nologo -v:q
# The runner is copied beside the tests, so that the program's Application.StartupPath (the folder of
# the running exe) is the test output, where its data files are.
bin=tests/PROEVOEditeur2013.Tests/bin/Debug/net48
cp "$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: *//')"/xunit.runner.console/2.9.3/tools/net48/xunit.* "$bin/"
result="$(mktemp -d)/result.xml"
status=0
MONO_IOMAP=all xvfb-run -a mono "$bin/xunit.console.exe" "$bin/PROEVOEditeur2013.Tests.dll" \
  -parallel none -noshadow -xml "$result" || status=$?
passed=$(grep -o 'passed="[0-9]*"' "$result" | head -1 | grep -o '[0-9]*')
failed=$(grep -o 'failed="[0-9]*"' "$result" | head -1 | grep -o '[0-9]*')
echo "$passed passed, $failed failed"
exit $status

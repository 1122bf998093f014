#!/usr/bin/env bash
# Builds the solution and runs the xunit tests under Mono and Xvfb; ends with 'N passed, N failed'.
# Each test class runs in a process of its own: the program keeps its state in module globals
# (edit mode, paths, loaded tables), which a class's tests set up for themselves.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build PROEVOEditeur2013.sln -nologo -v:q
# The runner is copied beside the tests, so that the program's Application.StartupPath (the folder of
# the running exe) is the test output, where its data files are.
bin=tests/PROEVOEditeur2013.Tests/bin/Debug/net48
cp "$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: *//')"/xunit.runner.console/2.9.3/tools/net48/xunit.* "$bin/"
results="$(mktemp -d)"
status=0
for class in $(sed -n 's/^Public Class \([A-Za-z0-9_]*\).*/\1/p' tests/PROEVOEditeur2013.Tests/*.vb | sort -u); do
  MONO_IOMAP=all xvfb-run -a mono "$bin/xunit.console.exe" "$bin/PROEVOEditeur2013.Tests.dll" \
    -class "PROEVOEditeur2013.Tests.$class" -parallel none -noshadow -xml "$results/$class.xml" || status=1
done
count() { cat "$results"/*.xml | grep -o "<assembly [^>]*" | grep -o " $1=\"[0-9]*\"" | grep -o '[0-9]*' | awk '{ s += $1 } END { print s + 0 }'; }
echo "$(count passed) passed, $(count failed) failed"
exit $status

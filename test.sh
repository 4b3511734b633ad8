#!/usr/bin/env bash
# Builds MOBIL and its tests and runs them under Mono, with Xvfb and the PDF printer.
set -e
cd "$(dirname "$0")"
. scripts/session.sh
dotnet build tests/MOBIL.Tests/MOBIL.Tests.vbproj -nologo -v q
rm -f tests/MOBIL.Tests/bin/results.xml
packages=$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')
set +e
mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/MOBIL.Tests/bin/Debug/net48/MOBIL.Tests.dll -parallel none -noshadow -xml tests/MOBIL.Tests/bin/results.xml "$@"
status=$?
set -e
# The closing line: N passed, N failed.
sed -n 's/.*<assembly [^>]*passed="\([0-9]*\)" failed="\([0-9]*\)".*/\1 passed, \2 failed/p' tests/MOBIL.Tests/bin/results.xml
exit $status

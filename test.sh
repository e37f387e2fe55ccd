#!/usr/bin/env bash
# Builds the program, the wsMain stand-in and the tests, then runs the tests under Mono in Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/EmailReaderController.Tests/EmailReaderController.Tests.vbproj -nologo -v q
packages="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')"
out=tests/EmailReaderController.Tests/bin/Debug/net48
status=0
xvfb-run -a mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" "$out/EmailReaderController.Tests.dll" --result="$out/TestResult.xml" --noheader || status=$?
run=$(grep -o '<test-run [^>]*>' "$out/TestResult.xml")
echo "Tests: $(grep -o ' passed="[0-9]*"' <<<"$run" | grep -o '[0-9]*') passed, $(grep -o ' failed="[0-9]*"' <<<"$run" | grep -o '[0-9]*') failed"
exit $status

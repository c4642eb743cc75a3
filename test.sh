#!/usr/bin/env bash
# Builds every project and runs the FeelEdit and Hook tests with Mono under X (a new Xvfb display
# when none is set), then prints "N passed, N failed"; exits non-zero on a failed build or test.
set -e -o pipefail
cd "$(dirname "$0")"
./build.sh
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
run=(mono "$packages/nunit.consolerunner/3.22.0/tools/nunit3-console.exe" --inprocess --noresult
     FeelEdit/tests/bin/Release/net48/FeelEdit.Tests.dll Hook/tests/bin/Release/net48/Hook.Tests.dll)
[ -n "$DISPLAY" ] || run=(xvfb-run -a -s "-screen 0 1280x1024x24" "${run[@]}")
log=$(mktemp)
set +e
MONO_IOMAP=all "${run[@]}" 2>&1 | tee "$log"
status=$?
summary=$(grep -m1 "Test Count:" "$log")
rm -f "$log"
[ -n "$summary" ] || status=1
echo "$(sed -n 's/.*Passed: \([0-9]*\).*/\1/p' <<< "$summary") passed, $(sed -n 's/.*Failed: \([0-9]*\).*/\1/p' <<< "$summary") failed"
exit $status

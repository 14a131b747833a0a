#!/bin/sh
# Builds the widget and its tests and runs the tests with Mono under Xvfb (NUnit console,
# in-process). Prints the closing line "N passed, N failed"; exits non-zero when any fails.
cd "$(dirname "$0")" || exit 1
dotnet build tests -nologo -v q || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.22.0/tools/nunit3-console.exe"
MONO_IOMAP=all xvfb-run -a mono "$runner" tests/bin/Debug/net48/tests.exe --inprocess --workers=0 \
    --result=tests/bin/TestResult.xml > tests/bin/nunit.log 2>&1
rc=$?
sed -n '/Errors, Failures and Warnings/,/Run Settings/p' tests/bin/nunit.log | grep -v '^Run Settings'
line=$(grep -m1 'Test Count:' tests/bin/nunit.log)
if [ -z "$line" ]; then cat tests/bin/nunit.log; echo "0 passed, 1 failed"; exit 1; fi
echo "$line" | sed 's/.*Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/'
exit $rc

#!/usr/bin/env bash
# Builds CALNOTRA, its stand-ins and its tests, then runs the tests under Mono inside Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/CALNOTRA.Tests -nologo -v q
out=tests/CALNOTRA.Tests/bin/Debug/net48
gcc -shared -fPIC -o "$out/libSMKBABEL_HOSTDRIVER.so" stubs/SMKBABEL_HOSTDRIVER.c -lm
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
status=0
xvfb-run -a mono "$runner" "$out/CALNOTRA.Tests.dll" -noshadow -parallel none -xml "$out/results.xml" || status=$?
passed=$(grep -o -m1 'passed="[0-9]*"' "$out/results.xml" | tr -dc 0-9)
failed=$(grep -o -m1 'failed="[0-9]*"' "$out/results.xml" | tr -dc 0-9)
echo "$passed passed, $failed failed"
exit $status

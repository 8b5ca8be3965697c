#!/usr/bin/env bash
# Builds the program and its tests and runs the tests under Xvfb with the NUnit console runner.
# Ends with the line 'N passed, N failed'; exits non-zero when a test fails or none ran.
set -u
cd "$(dirname "$0")"
dotnet build RendaVan.Tests.vbproj -nologo -v q || exit 1
mkdir -p ../stubs/bin
gcc -shared -fPIC -o ../stubs/bin/libmodemlines.so ../stubs/modemlines.c -ldl || exit 1
shim=$(cd ../stubs/bin && pwd)/libmodemlines.so
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
runner="$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe"
cd bin/Debug/net48
rm -f TestResult.xml
LD_PRELOAD=$shim timeout 3000 xvfb-run -a -s "-screen 0 1280x1024x24" \
    mono "$runner" RendaVan.Tests.exe --inprocess --workers=0 --result=TestResult.xml "$@"
passed=$(grep -o -m1 '<test-run [^>]*' TestResult.xml 2>/dev/null | grep -o ' passed="[0-9]*"' | grep -o '[0-9]*')
failed=$(grep -o -m1 '<test-run [^>]*' TestResult.xml 2>/dev/null | grep -o ' failed="[0-9]*"' | grep -o '[0-9]*')
echo "${passed:-0} passed, ${failed:-1} failed"
[ "${passed:-0}" -gt 0 ] && [ "${failed:-1}" -eq 0 ]

#!/bin/sh
# Builds every part (the three interop libraries, the stand-ins, RXMODEL and the tests) into bin/ and
# runs the tests with mono under a virtual display.
set -e
cd "$(dirname "$0")"
dotnet build stubs/Stubs.csproj -nologo -v q
dotnet build tests/RXMODEL.Tests/RXMODEL.Tests.vbproj -nologo -v q
# The native stand-ins go beside the program and beside the tests.
for lib in chrnob_32 Kernel32 user32; do
    for dir in bin/RXMODEL bin/RXMODEL.Tests; do
        gcc -shared -fPIC -O2 -o $dir/lib$lib.so stubs/$lib/$lib.c -lm -lX11
    done
done
cd bin/RXMODEL.Tests
# Each test's name is printed as it starts, so that a run that stops shows where. A run that
# ends without its summary (the runtime crashed or hung; it is stopped after five minutes) is
# run once more.
run_tests() {
    xvfb-run -a timeout -k 10 300 mono runner/nunit3-console.exe RXMODEL.Tests.dll --inprocess --workers=0 \
        --noresult --noheader --labels=Before > test-output.txt 2>&1 || true
    cat test-output.txt
}
run_tests
if ! grep -q "Test Count:" test-output.txt; then
    echo "The test run ended without its summary; running it once more."
    run_tests
fi
# The plain closing line: passed and failed counts. The summary decides the result.
sed -n 's/.*Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\),.*/\1 passed, \2 failed/p' test-output.txt
grep -q "Overall result: Passed" test-output.txt

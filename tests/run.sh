#!/usr/bin/env bash
# Builds the program and its tests, and runs the tests under Mono in Xvfb against the test
# database caragavotersdb_test (started and loaded by db/setup.sh). Ends with "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
bash db/setup.sh caragavotersdb_test || exit 1
mariadb -e "DROP DATABASE caragavotersdb_test" && bash db/setup.sh caragavotersdb_test || exit 1
dotnet build tests/DorbeDex.Tests/DorbeDex.Tests.vbproj -nologo -v q || exit 1
rm -f /tmp/dorbedex-tests.xml
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
MONO_IOMAP=all xvfb-run -a mono "$runner" tests/DorbeDex.Tests/bin/Debug/net48/DorbeDex.Tests.dll -xml /tmp/dorbedex-tests.xml "$@"
rc=$?
passed=$(grep -o ' passed="[0-9]*"' /tmp/dorbedex-tests.xml | head -1 | tr -dc 0-9)
failed=$(grep -o ' failed="[0-9]*"' /tmp/dorbedex-tests.xml | head -1 | tr -dc 0-9)
echo "${passed:-0} passed, ${failed:-0} failed"
exit $rc

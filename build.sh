#!/bin/sh
# Builds every part with dotnet build; "./build.sh test" then runs the test project under Mono.
# The SQL Server stand-in (stubs/SqlServerStandIn) must be listening on 127.0.0.1:1433 for the tests.
set -e
cd "$(dirname "$0")"
for p in stubs/SqlServerStandIn \
         ReturnUtility Uninstaller \
         AMReporting MigrateUtility \
         tests/ArchiveTests; do
  dotnet build "$p" -nologo -v q
done
if [ "$1" = "test" ]; then
  cd tests/ArchiveTests
  MONO_IOMAP=all mono "$HOME/.nuget/packages/nunit.consolerunner/3.22.0/tools/nunit3-console.exe" \
    bin/Debug/ArchiveTests.dll --inprocess --noresult --workers=1
fi

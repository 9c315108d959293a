#!/usr/bin/env bash
# Builds everything and runs all tests: ./test.sh
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
. stubs/start.sh
for project in 002_lornevo/tests/lornevo.Tests.vbproj 001_AxCrystal/tests/AxCrystal.Tests.csproj \
               001_AxCrystal/example/AxCrystal.Example.csproj; do
  dotnet build "$project" -nologo -v q -clp:ErrorsOnly
done
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
status=0
: > /tmp/lornevo-tests.log
for dll in 002_lornevo/tests/bin/Debug/net48/lornevo.Tests.dll 001_AxCrystal/tests/bin/Debug/net48/AxCrystal.Tests.dll; do
  timeout 1800 xvfb-run -a mono "$runner" "$dll" -noshadow 2>&1 | tee -a /tmp/lornevo-tests.log || status=1
done
awk '/Total: /{for(i=1;i<=NF;i++){if($i=="Total:")t+=$(i+1);if($i=="Failed:")f+=$(i+1);if($i=="Errors:")e+=$(i+1);if($i=="Skipped:")s+=$(i+1)}}
     END{printf "%d passed, %d failed\n", t-f-s, f+e; exit (f+e>0 || t==0)}' /tmp/lornevo-tests.log || status=1
exit $status

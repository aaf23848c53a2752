#!/usr/bin/env bash
# Builds everything, starts the sample shop's services and an Xvfb display, runs all xunit tests under Mono,
# stops the services again and ends with the line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build oscEditor.sln -c Release -nologo -v q || exit 1
bash scripts/services.sh start || exit 1
Xvfb :97 -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 & XPID=$!
trap 'kill $XPID 2>/dev/null; bash scripts/services.sh stop' EXIT
export DISPLAY=:97
sleep 1
RUNNER="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
timeout 1500 mono "$RUNNER" tests/Parts.Tests/bin/Release/net48/Parts.Tests.dll tests/oscEditor20.Tests/bin/Release/net48/oscEditor20.Tests.dll \
  -parallel none -nologo 2>&1 | tee /tmp/osc-test.log
rc=${PIPESTATUS[0]}
kill $XPID 2>/dev/null; bash scripts/services.sh stop >/dev/null; trap - EXIT
awk '/Total: +[0-9]+, Errors: /{gsub(",","");for(i=1;i<=NF;i++){if($i=="Total:")t+=$(i+1);if($i=="Failed:")f+=$(i+1);if($i=="Errors:")e+=$(i+1);if($i=="Skipped:")s+=$(i+1)}} END{printf "%d passed, %d failed\n",t-f-s,f+e}' /tmp/osc-test.log
exit $rc

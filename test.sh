#!/bin/bash
# Builds everything and runs the tests under Mono (with Xvfb when there is no display);
# the Visual Basic tests start the stand-in site themselves. Ends with "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
dotnet build 3bag.slnx -v quiet -nologo || exit 1
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  xvfb=$!
  trap 'kill $xvfb' EXIT
  export DISPLAY=:97
  sleep 1
fi
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" --inprocess --noresult \
  002_AxRealAudioObjects/tests/bin/Debug/net48/AxRealAudioObjects.Tests.dll \
  003_3bag/tests/bin/Debug/net48/3bag.Tests.dll | tee /tmp/3bag-tests.log
status=${PIPESTATUS[0]}
sed -n 's/^ *Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\),.*/\1 passed, \2 failed/p' /tmp/3bag-tests.log
exit "$status"

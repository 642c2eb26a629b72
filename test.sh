#!/bin/bash
# Builds everything and runs the tests under Mono (with Xvfb when there is no display);
# the Visual Basic tests start the stand-in site themselves. Ends with "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
dotnet build 3bag.slnx -v quiet -nologo || exit 1
if [ -z "${DISPLAY:-}" ]; then
  display=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$display" 2>/dev/null &
  xvfb=$!
  trap 'kill $xvfb; rm -f "$display"' EXIT
  for i in $(seq 100); do [ -s "$display" ] && break; sleep 0.1; done
  export DISPLAY=:$(cat "$display")
fi
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" --inprocess --noresult \
  AxRealAudioObjects/tests/bin/Debug/net48/AxRealAudioObjects.Tests.dll \
  3bag/tests/bin/Debug/net48/3bag.Tests.dll | tee /tmp/3bag-tests.log
status=${PIPESTATUS[0]}
sed -n 's/^ *Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\),.*/\1 passed, \2 failed/p' /tmp/3bag-tests.log
exit "$status"

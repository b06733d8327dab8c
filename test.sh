#!/usr/bin/env bash
# The README's test command: builds every project and runs the tests under Mono, with the stand-ins they need
# (SQL Server stand-in with tests/App.Tests/TestData, the test DMS store, the SMTP sink; Xvfb when there is no
# DISPLAY), and stops them afterwards. RUN names the folder for the run's data (default .run/test).
set -euo pipefail
cd "$(dirname "$0")"
RUN=${RUN:-$PWD/.run/test}
dotnet build CALDATOR.slnx -c Release -nologo -v q
source ./stubs/run-env.sh
standins_start "$RUN" tests/App.Tests/TestData/CALDATOR.sql tests/App.Tests/TestData/dms
trap standins_stop EXIT
# a test that hangs is ended after 5 minutes and named
test=(dotnet test tests/App.Tests/App.Tests.vbproj -c Release --no-build -nologo --blame-hang-timeout 5m --blame-hang-dump-type none "$@")
[ -n "${DISPLAY:-}" ] || test=(xvfb-run -a -s "-screen 0 1600x1200x24" "${test[@]}")
rc=0; DOTNET_CLI_UI_LANGUAGE=en "${test[@]}" 2>&1 | tee "$RUN/test.log" || rc=$?
# Mono's native Windows Forms layer now and then ends the test host (a crash, not a failed test; dotnet test may
# still exit 0): run once more then, and fail if that run is cut short too
if grep -q 'Test Run Aborted' "$RUN/test.log"; then
  echo "The test host ended abnormally; running the tests once more, on fresh stand-ins."
  standins_stop; cp "$RUN/test.log" "$RUN.aborted.log"
  standins_start "$RUN" tests/App.Tests/TestData/CALDATOR.sql tests/App.Tests/TestData/dms
  rc=0; DOTNET_CLI_UI_LANGUAGE=en "${test[@]}" 2>&1 | tee "$RUN/test.log" || rc=$?
  ! grep -q 'Test Run Aborted' "$RUN/test.log" || rc=1
fi
sed -n 's/.*Failed: *\([0-9]*\), Passed: *\([0-9]*\).*/\2 passed, \1 failed/p' "$RUN/test.log" | tail -1
exit $rc

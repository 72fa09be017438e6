#!/usr/bin/env bash
# Builds everything, starts PostgreSQL and the SQL Server stand-in, runs the tests under Xvfb.
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build ComplaintsBuilder.slnx -v q -nologo
bash stubs/start.sh --reset
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
if [ -z "$DISPLAY" ]; then
    Xvfb :77 -screen 0 1280x1024x24 -nolisten tcp >/tmp/complaintsbuilder-xvfb.log 2>&1 &
    trap "kill $! 2>/dev/null" EXIT
    export DISPLAY=:77
    for i in $(seq 100); do [ -e /tmp/.X11-unix/X77 ] && break; sleep 0.1; done
fi
set +e
mono "$runner" tests/bin/Debug/net48/ComplaintsBuilder.Tests.dll -noappdomain -parallel none | tee /tmp/complaintsbuilder-tests.log
status=${PIPESTATUS[0]}
set -e
summary=$(grep -E "Total: [0-9]+" /tmp/complaintsbuilder-tests.log | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$summary")
echo "$((${total:-0} - ${failed:-0})) passed, $((${failed:-0} + ${errors:-0})) failed"
exit $status

#!/usr/bin/env bash
# Builds the program and its tests and runs the tests (needs a display: xvfb-run -a bash test.sh).
set -e
cd "$(dirname "$0")"
bash db/start-db.sh "${EVNOVEL_TEST_DB:-evnovel_test}"
dotnet build tests/Evnovel.Tests.vbproj -v q -nologo -clp:ErrorsOnly
# The runner sits beside the program's files, so that the program's start-up folder holds
# server.txt, Report\ and ReportTemp\ as it does when the program runs.
out=tests/bin/Debug/net48
cp "$(dirname "$(find ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48 -name xunit.console.exe | head -1)")"/* "$out"/
# Mono's file dialogs fall back to the Desktop folder when their last folder is gone.
mkdir -p "$HOME/Desktop"
set +e
MONO_IOMAP=all mono "$out/xunit.console.exe" "$out/Evnovel.Tests.dll" -noshadow -parallel none -noappdomain | tee "$out/xunit.log"
status=${PIPESTATUS[0]}
# xunit's summary as the plain closing line: N passed, N failed, N skipped
sed -n 's/.*Total: \([0-9]*\), Errors: [0-9]*, Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3/p' "$out/xunit.log" |
  while read -r total failed skipped; do echo "$((total - failed - skipped)) passed, $failed failed, $skipped skipped"; done
exit "$status"

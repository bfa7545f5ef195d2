#!/bin/bash
# Builds MaintenanceCoordinator.sln into bin/ and runs the NUnit tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build MaintenanceCoordinator.sln -nologo -v:q -clp:ErrorsOnly
RUNNER="$HOME/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe"
BIN="bin${MCAGENT:+-$MCAGENT}"   # MCAGENT: a side-by-side build's own bin-<name>/ (Directory.Build.props)
rm -rf "$BIN/testwork" && mkdir -p "$BIN/testwork/home/Desktop"
cd "$BIN/testwork"
set +e
# a fresh HOME: Mono's registry and its file dialogs' remembered folders start empty
HOME="$PWD/home" xvfb-run -a mono "$RUNNER" ../Tests.dll --inprocess --noheader --result=TestResult.xml "$@"
set -e
# judged by the result file: the run's verdict is written before the process ends
[ -f TestResult.xml ] || { echo "no test result"; exit 1; }
line=$(grep -m1 -o '<test-run [^>]*>' TestResult.xml)
total=$(sed -n 's/.* total="\([0-9]*\)".*/\1/p' <<<"$line")
passed=$(sed -n 's/.* passed="\([0-9]*\)".*/\1/p' <<<"$line")
failed=$(sed -n 's/.* failed="\([0-9]*\)".*/\1/p' <<<"$line")
skipped=$(sed -n 's/.* skipped="\([0-9]*\)".*/\1/p' <<<"$line")
echo "$passed passed, $failed failed, $skipped skipped"
[ "$total" -gt 0 ] && [ "$failed" = "0" ]

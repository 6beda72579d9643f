#!/bin/bash
# Installs what the program needs, builds everything and runs the tests.
set -e
cd "$(dirname "$0")"
need=""
for p in mono-complete xvfb xauth sqlite3 fonts-ipafont-gothic; do
  dpkg -s $p >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q $need
fi
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)
export MONO_IOMAP=all
log=$(mktemp)
# libgdiplus now and then aborts Mono (and its crash report hangs): such a run, ended by the timeout
# or the crash without a summary, is run once more. Each try builds first: the build copies fresh
# databases beside the tests, so the second try does not meet the plans that the first one saved.
for try in 1 2; do
  dotnet build tests/tests.vbproj -nologo -v q -clp:ErrorsOnly
  xvfb-run -a -s "-screen 0 1920x1200x24" timeout -s KILL 600 mono "$runner/xunit.console.exe" tests/bin/Debug/net48/zenvatro.Tests.dll -noshadow "$@" | tee $log
  grep -q 'TEST EXECUTION SUMMARY' $log && break
done
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/echo "tests: $((\1-\2-\3-\4)) passed, $((\2+\3)) failed, \4 skipped"/p' $log | sh
grep -q 'Errors: 0, Failed: 0' $log

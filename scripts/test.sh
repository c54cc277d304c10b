#!/usr/bin/env bash
# Installs what is missing, builds everything and runs all tests under Mono.
source "$(dirname "$0")/setup.sh"
runner="$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: //')xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
status=0
mono "$runner" tests/bin/Debug/net48/BrilaRo.Tests.dll -parallel none | tee /tmp/brilaro-tests.log || status=$?
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/\1 \2 \3/p' /tmp/brilaro-tests.log |
  { read -r total errors failed; echo "$((total - errors - failed)) passed, $((errors + failed)) failed"; }
exit $status

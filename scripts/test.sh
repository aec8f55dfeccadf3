#!/usr/bin/env bash
# Builds every part and runs every test project (tests/*) under Mono and Xvfb, against a fresh
# tpvman database. Prints each assembly's result, then "N passed, N failed" as its last line.
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh --fresh
if ! dotnet build TpvComercio.sln -v q -nologo > /tmp/tpv-build.log 2>&1; then
  grep -E "error" /tmp/tpv-build.log | sort -u | head -60; echo "build failed"; echo "0 passed, 1 failed"; exit 1
fi
set +e
export LANG=es_ES.UTF-8 LC_ALL=es_ES.UTF-8 MONO_IOMAP=all PATH="$PWD/stubs:$PATH"
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
passed=0; failed=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  out=$(xvfb-run -a mono "$runner" "$dll" -parallel none -noshadow 2>&1)
  echo "$out" | grep -vE '^\s*$' | grep -E '\[FAIL\]|Total:|Exception|Assert|at |Expected|Actual' | head -80
  line=$(echo "$out" | grep -E 'Total: [0-9]+' | tail -1)
  t=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); f=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
  e=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/'); s=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
  if [ -z "$line" ]; then echo "$out" | tail -20; failed=$((failed+1)); continue; fi
  passed=$((passed + t - f - s)); failed=$((failed + f + e))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] && [ "$passed" -gt 0 ]

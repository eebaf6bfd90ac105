#!/usr/bin/env bash
# Builds the solution and runs every test assembly under Mono and Xvfb.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build Enterprise.slnx -c Debug -nologo -v q || { echo "build failed"; echo "0 passed, 1 failed"; exit 1; }
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
passed=0; failed=0; rc=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  out=$(mktemp)
  for try in 1 2; do   # once more when Xvfb gave no display (seen once on a fresh clone)
    xvfb-run -a mono "$runner" "$dll" -noshadow -parallel none -xml "$out.xml" 2>&1 | tee "$out"
    st=${PIPESTATUS[0]}
    grep -q "Could not open display" "$out" || break
  done
  [ "$st" -eq 0 ] || rc=1
  p=$(grep -o 'passed="[0-9]*"' "$out.xml" | head -1 | grep -o '[0-9]*'); f=$(grep -o 'failed="[0-9]*"' "$out.xml" | head -1 | grep -o '[0-9]*')
  [ -n "$p" ] || { rc=1; f=$((${f:-0}+1)); }
  passed=$((passed + ${p:-0})); failed=$((failed + ${f:-0}))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] && [ "$rc" -eq 0 ]

#!/bin/bash
# Builds every part and runs every test project under Mono with xunit's console runner.
# Needs a DISPLAY (Xvfb) for the form tests and the SQL Server stand-in for the data tests (see README).
set -o pipefail
cd "$(dirname "$0")"
dotnet build AllParts.slnx -nologo -v q || exit 1
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
export MONO_IOMAP=all
passed=0; failed=0
for dll in */tests/bin/Debug/*.Tests.dll; do
  out=$(mono "$runner" "$dll" -noshadow -noappdomain 2>&1); echo "$out"
  line=$(echo "$out" | grep -E 'Total: [0-9]+' | tail -1)
  [ -n "$line" ] || { failed=$((failed + 1)); continue; }
  total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/')
  bad=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+), Failed: ([0-9]+).*/\1 \2/' | awk '{print $1 + $2}')
  passed=$((passed + total - bad)); failed=$((failed + bad))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] && [ "$passed" -gt 0 ]

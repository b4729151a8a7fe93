#!/usr/bin/env bash
# Builds every project of Backend.slnx and runs all the xunit tests under Mono and Xvfb.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build Backend.slnx -nologo -v quiet
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
out=$(mktemp)
status=0
(cd tests/bin/Debug/net48 && MONO_IOMAP=all xvfb-run -a mono "$runner" Tests.dll "$@") 2>&1 | tee "$out" || status=$?
summary=$(grep -E 'Total: [0-9]+' "$out" | tail -n 1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$summary")
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$summary")
rm -f "$out"
if [ -z "$summary" ] || [ "$total" -eq 0 ]; then echo "no test ran"; exit 1; fi
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
[ "$status" -eq 0 ] && [ "$failed" -eq 0 ] && [ "$errors" -eq 0 ]

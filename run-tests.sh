#!/usr/bin/env bash
# Builds every project of the solution and runs the xunit tests under mono.
# Tests run one at a time: Windows Forms under mono is not safe across threads.
# Prints one closing line "N passed, N failed" from the runner's totals.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build Ventsim.sln -nologo -v q -clp:ErrorsOnly || exit 1
runner="$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48" -name xunit.console.exe | head -1)"
out="$(mktemp)"
( cd tests/Ventsim.Tests/bin/Debug && xvfb-run -a -n $((100 + RANDOM % 800)) -s "-screen 0 1280x1024x24" mono "$runner" Ventsim.Tests.dll -noshadow -parallel none ) | tee "$out"
rc=${PIPESTATUS[0]}
total=$(grep -o 'Total: [0-9]*' "$out" | awk '{s+=$2} END {print s+0}')
failed=$(grep -o 'Failed: [0-9]*' "$out" | awk '{s+=$2} END {print s+0}')
errors=$(grep -o 'Errors: [0-9]*' "$out" | awk '{s+=$2} END {print s+0}')
skipped=$(grep -o 'Skipped: [0-9]*' "$out" | awk '{s+=$2} END {print s+0}')
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"
[ "$total" -gt 0 ] && [ "$rc" -eq 0 ]

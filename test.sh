#!/bin/bash
# Builds every project and runs every test under Mono on an Xvfb display; ends with "N passed, N failed".
set -o pipefail
cd "$(dirname "$0")"
dotnet build Solution.sln -nologo -v quiet || exit 1
bash stubs/start.sh
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
# A display of its own: Xvfb writes its number once it is ready.
number=$(mktemp)
Xvfb -displayfd 3 -screen 0 1024x768x24 -nolisten tcp 3>"$number" 2>/dev/null &
xvfb=$!
trap 'kill $xvfb; rm -f "$number"' EXIT
while [ ! -s "$number" ]; do sleep 0.1; done
export DISPLAY=:$(cat "$number")
passed=0 failed=0
for dll in tests/CSharpTests/bin/Debug/net48/CSharpTests.dll tests/VBTests/bin/Debug/net48/VBTests.dll; do
	[ -f "$dll" ] || continue
	out=$(cd "$(dirname "$dll")" && mono "$runner" "$(basename "$dll")" -noshadow 2>&1)
	status=$?
	echo "$out"
	summary=$(echo "$out" | grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" | tail -1)
	if [ -z "$summary" ]; then failed=$((failed + 1)); continue; fi
	read total errors fails skipped <<< "$(echo "$summary" | grep -o "[0-9]*" | tr '\n' ' ')"
	passed=$((passed + total - errors - fails - skipped))
	failed=$((failed + errors + fails))
	# 1 means failed tests, counted above; above 1 the runner itself failed or crashed.
	[ $status -gt 1 ] && failed=$((failed + 1))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]

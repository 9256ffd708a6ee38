#!/usr/bin/env bash
# Builds the program and its tests, runs the tests under Mono inside Xvfb (no app domains:
# unloading one with Windows Forms in it crashes Mono), and prints
# "N passed, N failed". Needs the .NET SDK, mono-complete and xvfb (see .ci/run).
set -u
cd "$(dirname "$0")/.."
dotnet build tests/BRITEREL.Tests.vbproj -nologo -v q || exit 1
runner=$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48" -name xunit.console.exe | head -n 1)
out=$(mktemp)
# Xvfb picks a free display itself (-displayfd), so parallel runs do not race for one.
dfile=$(mktemp)
Xvfb -displayfd 3 -screen 0 1600x1000x24 3>"$dfile" >/dev/null 2>&1 &
xpid=$!
for _ in $(seq 100); do [ -s "$dfile" ] && break; sleep 0.1; done
# With the default 4 MB nursery, Mono 6.8's collector now and then crashes while the many
# Form1 windows of the run are built; a larger nursery keeps it from collecting mid-layout.
DISPLAY=:$(cat "$dfile") MONO_IOMAP=all MONO_GC_PARAMS=nursery-size=256m mono "$runner" tests/bin/Debug/net48/BRITEREL.Tests.dll -noshadow -appdomains denied -parallel none 2>&1 | tee "$out"
kill "$xpid" 2>/dev/null
rm -f "$dfile"
line=$(grep -E "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$out" | tail -n 1)
rm -f "$out"
if [ -z "$line" ]; then echo "0 passed, 1 failed"; exit 1; fi
read -r total errors failed skipped < <(echo "$line" | sed -E 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/\1 \2 \3 \4/')
echo "$((total - failed - errors - skipped)) passed, $((failed + errors)) failed"
[ "$((failed + errors))" -eq 0 ] && [ "$total" -gt 0 ]

#!/usr/bin/env bash
# Builds the program and its tests and runs the tests under Mono on an Xvfb display, with a data
# folder of their own. Closes with the line "N passed, N failed".
set -u
cd "$(dirname "$0")"
dotnet build YleisLastu.Tests.vbproj -nologo -v q || exit 1
koti=$(mktemp -d)
# Xvfb picks a free display and writes its number.
Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$koti/naytto" >/dev/null 2>&1 &
xvfb=$!
for i in $(seq 50); do [ -s "$koti/naytto" ] && break; sleep 0.2; done
HOME=$koti XDG_CONFIG_HOME=$koti/config DISPLAY=:$(cat "$koti/naytto") MONO_IOMAP=all LANG=fi_FI.UTF-8 LC_ALL=fi_FI.UTF-8 \
  timeout 1500 mono bin/Debug/runner/nunit3-console.exe bin/Debug/YleisLastu.Tests.dll --inprocess --noresult --work="$koti" > "$koti/tulos.txt" 2>&1
koodi=$?
kill $xvfb 2>/dev/null
cat "$koti/tulos.txt"
passed=$(grep -oP '^\s*Test Count: \d+, Passed: \K\d+' "$koti/tulos.txt" || echo 0)
failed=$(grep -oP '^\s*Test Count: \d+, Passed: \d+, Failed: \K\d+' "$koti/tulos.txt" || echo 1)
echo "$passed passed, $failed failed"
[ "$koodi" -eq 0 ] && [ "$failed" -eq 0 ] && [ "$passed" -gt 0 ]

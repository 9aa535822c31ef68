#!/usr/bin/env bash
# Builds everything, starts direwolf (the stand-in AGWPE engine) for the tests, runs the tests
# under Mono in an X display, stops direwolf, and ends with "N passed, N failed".
set -u
cd "$(dirname "$0")"
root=$PWD
if ! dotnet build tests/Gavilan.Tests/Gavilan.Tests.vbproj -nologo -v q; then
    echo "0 passed, 1 failed"
    exit 1
fi
runner="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
work=$(mktemp -d)
direwolf -c stubs/direwolf.conf -t 0 > "$work/direwolf.log" 2>&1 &
engine=$!
for _ in $(seq 50); do
    (exec 3<>/dev/tcp/127.0.0.1/8000) 2>/dev/null && break
    sleep 0.2
done
# The form's log path C:\Pichon\... becomes folders under the working directory.
(cd "$work" && MONO_IOMAP=all xvfb-run -a mono "$runner" "$root/tests/Gavilan.Tests/bin/Debug/net48/Gavilan.Tests.dll" \
    -parallel none -noshadow -nologo) | tee "$work/tests.log"
status=${PIPESTATUS[0]}
kill "$engine"
wait "$engine" 2>/dev/null
summary=$(grep -Eo 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' "$work/tests.log" | tail -1)
rm -rf "$work"
if [ -z "$summary" ]; then
    echo "0 passed, 1 failed"
    exit 1
fi
read -r total errors failed skipped <<< "$(echo "$summary" | grep -Eo '[0-9]+' | tr '\n' ' ')"
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed"
[ "$status" -eq 0 ] && [ $((errors + failed)) -eq 0 ]

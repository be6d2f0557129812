#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Xvfb with the saved settings kept in
# a new folder, away from the home folder, and the null sound device of stubs/asoundrc. Exits
# non-zero when a test fails.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/casesimulator.Tests.vbproj -nologo -v q
export XDG_DATA_HOME="$(mktemp -d)" MONO_IOMAP=all
cp stubs/asoundrc "$XDG_DATA_HOME/.asoundrc"
log="$XDG_DATA_HOME/tests.log"
HOME="$XDG_DATA_HOME" xvfb-run -a -s "-screen 0 1400x900x24" mono tests/bin/xunit.console.exe tests/bin/casesimulator.Tests.dll \
    -noappdomain -parallel none 2>&1 | grep --line-buffered -v '^ALSA lib' | tee "$log" || true
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$log" | tail -n 1)
if [ -z "$summary" ]; then
    echo "tests: no summary"
    exit 1
fi
read -r total errors failed skipped <<<"$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
echo "tests: $((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
[ "$((errors + failed))" = 0 ]

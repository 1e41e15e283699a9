#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Xvfb with a fresh HOME (trial
# start 1) and a working folder of their own. Last line: "P passed, F failed".
set -u
cd "$(dirname "$0")/.."
runner=$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
out=$(mktemp -d)
if ! dotnet build tests/Tests.vbproj -o "$out/bin" -nologo -v q; then echo "0 passed, 1 failed"; exit 1; fi
mkdir -p "$out/home"
# xunit runs the tests in the folder of Tests.dll: that is their working folder.
sed "s|SOUND_FILE|$out/bin/sound.raw|" stubs/asoundrc > "$out/home/.asoundrc"
mkdir -p "$out/home/.config/fontconfig" && cp stubs/fonts.conf "$out/home/.config/fontconfig/fonts.conf"
cd "$out/bin"
HOME="$out/home" xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$out/bin/Tests.dll" -noshadow 2>&1 | tee "$out/log"
rc=${PIPESTATUS[0]}
read -r total errors failed skipped < <(sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$out/log" | tail -1)
total=${total:-0}; errors=${errors:-1}; failed=${failed:-0}; skipped=${skipped:-0}
echo "$((total - failed - errors - skipped)) passed, $((failed + errors)) failed"
[ "$rc" = 0 ] && [ $((failed + errors)) = 0 ] && [ "$total" -gt 0 ]

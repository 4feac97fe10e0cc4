#!/usr/bin/env bash
# The one test command: builds everything, runs all tests from a drive C: stand-in folder (stubs/drive.sh)
# under Xvfb, and prints "N passed, N failed" last. Fails when a test failed or none ran.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
run=$root/run/tests
# Building the tests builds what they reference: BrareLia (Repairs DB joins when the tests reference it).
dotnet build "$root/tests/Tests.vbproj" -c Release -nologo -v q
"$root/stubs/drive.sh" --stop "$run"
rm -rf "$run"
data=; [ -f "$root/RepairsDB/Schema.sql" ] && data=--data
"$root/stubs/drive.sh" $data "$run"
trap '"$root/stubs/drive.sh" --stop "$run"' EXIT
cd "$run"
FONTCONFIG_FILE=$root/stubs/fonts.conf DRIVE=$run XDG_DESKTOP_DIR=$run/Desktop XDG_DATA_HOME=$run/settings timeout 600 xvfb-run -a mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe \
  "$root/tests/bin/Release/net48/Tests.dll" -noappdomain -xml "$run/results.xml" "$@" || true
read passed failed < <(grep -so '<assembly [^>]*>' "$run/results.xml" |
  awk -F'"' '{for (i = 1; i < NF; i++) { if ($i ~ / passed=$/) p += $(i+1); if ($i ~ / failed=$/) f += $(i+1) }} END { print p+0, f+0 }')
echo "$passed passed, $failed failed"
[ "$failed" = 0 ] && [ "$passed" -gt 0 ]

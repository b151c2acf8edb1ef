#!/usr/bin/env bash
# Builds every project and runs every test, under Mono and Xvfb (installed here if missing).
set -e
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null; then
  apt-get update && apt-get install -y mono-complete xvfb
fi
dotnet build 001_part/tests/Tests.vbproj
dotnet build 001_part/GaugeDemoStart/GaugeDemoStart.vbproj
dotnet build 002_dalsavo/tests/Tests.csproj
export MONO_IOMAP=all
xunit=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
passed=0; failed=0; status=0
for dll in 001_part/tests/bin/Debug/net48/Tests.dll 002_dalsavo/tests/bin/Debug/net48/Tests.dll; do
  log=$(mktemp)
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$xunit" "$dll" -noshadow -parallel none | tee "$log" || status=1
  total=$(grep -oP 'Total: \K[0-9]+' "$log" | tail -1); bad=$(grep -oP 'Failed: \K[0-9]+' "$log" | tail -1)
  errors=$(grep -oP 'Errors: \K[0-9]+' "$log" | tail -1)
  passed=$((passed + ${total:-0} - ${bad:-0} - ${errors:-0})); failed=$((failed + ${bad:-0} + ${errors:-0}))
done
echo "$passed passed, $failed failed"
exit $status

#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono on a virtual display.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/dwThemeiPhone.Tests.vbproj -c Release -nologo -v q || exit 1
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
export ALSA_CONFIG_PATH="$PWD/stubs/asound.conf" MONO_IOMAP=all
log=$(mktemp)
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/bin/Release/net48/dwThemeiPhone.Tests.dll -parallel none -noshadow 2>&1 | tee "$log"
status=${PIPESTATUS[0]}
# The plain closing line: passed and failed counts from xunit's summary.
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$log" |
    awk '{print $1 - $2 - $3 - $4 " passed, " $2 + $3 " failed, " $4 " skipped"}'
rm -f "$log"
exit "$status"

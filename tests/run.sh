#!/usr/bin/env bash
# Builds src/, stubs/ and tests/, then runs the xunit tests under Mono on a virtual display.
set -o pipefail
cd "$(dirname "$0")"
dotnet build -nologo -v q . || exit 1
packages="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')"
export MONO_IOMAP=all
log="$(mktemp)"
xvfb-run -a -s "-screen 0 1280x900x24 -noreset" mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  bin/Debug/net48/Tests.dll -parallel none "$@" 2>&1 | tee "$log"
status=$?
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$log" |
  awk '{ printf "%d passed, %d failed, %d skipped\n", $1 - $2 - $3 - $4, $2 + $3, $4 }'
exit $status

#!/usr/bin/env bash
# Builds the SQLButton tests and runs them with xunit's console runner under Mono.
# Needs an X display: uses DISPLAY when set, otherwise starts one with xvfb-run.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"

dotnet build "$here/SQLButtonTests.vbproj" -nologo -v q

packages="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')"
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
dll="$here/bin/Debug/net48/SQLButtonTests.dll"

if [ -n "${DISPLAY:-}" ]; then
  mono "$runner" "$dll"
else
  xvfb-run -a mono "$runner" "$dll"
fi

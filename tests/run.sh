#!/usr/bin/env bash
# The test command: installs what the build and the tests need, builds, and runs the tests
# with xunit's console runner under Mono (under xvfb-run when there is no DISPLAY).
set -e
cd "$(dirname "$0")/.."
need=""
for p in mono-devel xvfb xdg-utils gcc; do dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"; done
if [ -n "$need" ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends $need
fi
dotnet build tests/zalnovo.Tests.vbproj
export MONO_IOMAP=all BROWSER="$PWD/stubs/browser/record-url" BROWSER_LOG="${BROWSER_LOG:-/dev/null}"
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
x=""
[ -n "$DISPLAY" ] || x="xvfb-run -a"
$x mono "$runner" tests/bin/Debug/net48/zalnovo.Tests.dll -noshadow

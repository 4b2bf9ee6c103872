#!/usr/bin/env bash
# Builds the editor and its tests, then runs every test under Xvfb and openbox with fresh settings.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/Kixtarter.Tests -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
home=$(mktemp -d)
trap 'rm -rf "$home"' EXIT
# A Desktop folder, as a desktop user has: Mono's file dialogs fall back to it when the folder they
# last showed is gone, and then refuse every file while it does not exist.
mkdir "$home/Desktop"
status=0
# A window manager on the display, as on a desktop: without one no form is ever activated.
HOME="$home" MONO_IOMAP=all xvfb-run -a sh -c 'openbox >/dev/null 2>&1 & exec "$@"' sh mono "$runner" tests/Kixtarter.Tests/bin/Debug/net48/Kixtarter.Tests.dll \
    -parallel none -noappdomain "$@" | tee "$home/run.log" || status=$?
# The plain closing line: "N passed, N failed".
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/\1 \2 \3/p' "$home/run.log" |
    awk '{ print $1 - $2 - $3 " passed, " $2 + $3 " failed" }'
exit $status

#!/usr/bin/env bash
# Builds the editor and its tests, then runs every test under Xvfb with fresh settings.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/Kixtarter.Tests -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
home=$(mktemp -d)
trap 'rm -rf "$home"' EXIT
HOME="$home" MONO_IOMAP=all xvfb-run -a mono "$runner" tests/Kixtarter.Tests/bin/Debug/net48/Kixtarter.Tests.dll -parallel none -noappdomain "$@"

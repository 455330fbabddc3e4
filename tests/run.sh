#!/usr/bin/env bash
# Builds the menu and its tests, then runs the tests with xunit's console runner under mono and Xvfb, one at a time,
# on the C: drive of stubs/start.sh.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/MainMenu.Tests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
bash stubs/start.sh xvfb-run -a mono --debug "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  "$PWD/tests/bin/Debug/net48/MainMenu.Tests.dll" -parallel none "$@"

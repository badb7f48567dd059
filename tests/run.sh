#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests with Mono on a screen of their own:
# Xvfb with openbox, both started here and ended when the run ends.
set -eu
cd "$(dirname "$0")/.."
dotnet build tests/Charbuilder.Tests.vbproj -c Release -v quiet -nologo
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
display=:91
Xvfb $display -screen 0 1024x768x24 -nolisten tcp >/dev/null 2>&1 &
xvfb=$!
trap 'kill $xvfb 2>/dev/null' EXIT
for _ in $(seq 50); do [ -e /tmp/.X11-unix/X${display#:} ] && break; sleep 0.2; done
DISPLAY=$display openbox >/dev/null 2>&1 &
openbox=$!
trap 'kill $openbox $xvfb 2>/dev/null' EXIT
sleep 1
DISPLAY=$display mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Release/net48/Charbuilder.Tests.dll -parallel none

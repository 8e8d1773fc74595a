#!/usr/bin/env bash
# Builds the program, its stand-ins and its tests, then runs every test under Mono in a virtual X display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/DropShiperTool.Tests -nologo -v q
# The stand-in page engine for Mono's WebBrowser (stubs/MonoWebKit).
export MONO_BROWSER_ENGINE=webkit MONO_PATH="$PWD/stubs/MonoWebKit/bin/Debug/net48"
# No test reaches the internet: the default proxy is a closed local port unless a test starts the
# maker's server stand-in (stubs/MakerServer) and points the proxy at it.
export http_proxy="http://127.0.0.1:9/"
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a -s "-screen 0 1400x900x24" mono "$runner" tests/DropShiperTool.Tests/bin/Debug/net48/DropShiperTool.Tests.dll -noshadow

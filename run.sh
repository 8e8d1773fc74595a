#!/usr/bin/env bash
# Starts DropShiperTool under Mono on the current display, with the stand-in page engine.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -nologo -v q
dotnet build stubs/MonoWebKit -nologo -v q
export MONO_BROWSER_ENGINE=webkit MONO_PATH="$PWD/stubs/MonoWebKit/bin/Debug/net48"
mono src/bin/Debug/net48/DropShiperTool.exe

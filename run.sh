#!/usr/bin/env bash
# Starts DropShiperTool under Mono on the current display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -nologo -v q
mono src/bin/Debug/net48/DropShiperTool.exe

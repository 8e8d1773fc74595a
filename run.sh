#!/usr/bin/env bash
# Starts DropShiperTool under Mono on the current display, with the stand-ins of stubs/: the page
# engine for its WebBrowser controls, and the maker's server on a free local port as its http proxy.
set -euo pipefail
cd "$(dirname "$0")"
for project in src stubs/MonoWebKit stubs/MakerServer; do dotnet build "$project" -nologo -v q; done
port=$((20000 + RANDOM % 40000))
while (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; do port=$((20000 + RANDOM % 40000)); done
mono stubs/MakerServer/bin/Debug/net48/MakerServer.exe "$port" stubs/site "${POST_LOG:-contact-posts.log}" &
server=$!
trap 'kill $server 2>/dev/null' EXIT
until (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; do sleep 0.2; done
export MONO_BROWSER_ENGINE=webkit MONO_PATH="$PWD/stubs/MonoWebKit/bin/Debug/net48" http_proxy="http://127.0.0.1:$port/"
mono src/bin/Debug/net48/DropShiperTool.exe

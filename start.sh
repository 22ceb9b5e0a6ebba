#!/usr/bin/env bash
# Builds and starts the browser. Needs a display: where there is none, run it as `xvfb-run -a bash start.sh`.
set -eu
cd "$(dirname "$0")"
dotnet build src/DuckWebBrowser.vbproj
mono src/bin/Debug/net48/DuckWebBrowser.exe

#!/usr/bin/env bash
# Builds and starts the browser, with the SMTP stand-in as the registration mailbox's server.
# Needs a display: where there is none, run it as `xvfb-run -a bash start.sh`.
set -eu
cd "$(dirname "$0")"
dotnet build src/DuckWebBrowser.vbproj
. stubs/smtp-server.sh "$PWD/registrations" src/bin/Debug/net48/DuckWebBrowser.exe.config
echo "Registrations are received into $PWD/registrations"
mono src/bin/Debug/net48/DuckWebBrowser.exe

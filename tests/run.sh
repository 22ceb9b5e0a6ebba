#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Xvfb with empty settings and the SMTP
# stand-in, whose received messages the tests read from $MAILBOX.
set -eu
cd "$(dirname "$0")"
dotnet build DuckWebBrowser.Tests.vbproj
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
# Settings are stored under HOME: a fresh one starts them empty.
export HOME="$(mktemp -d)"
export MAILBOX="$HOME/mailbox"
. ../stubs/smtp-server.sh "$MAILBOX" bin/Debug/net48/DuckWebBrowser.Tests.dll.config
xvfb-run -a mono "$runner" bin/Debug/net48/DuckWebBrowser.Tests.dll

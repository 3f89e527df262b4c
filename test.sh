#!/bin/bash
# Builds the site and the tests, starts the site on 127.0.0.1:$PORT (default 8080), runs the tests under Mono, stops the site.
set -e
cd "$(dirname "$0")"
PORT=${PORT:-8080}
trap './start.sh stop' EXIT
./start.sh "$PORT"
dotnet build tests/FeatureAccess.Tests/FeatureAccess.Tests.vbproj -c Release -nologo -v q
FEATUREACCESS_URL=http://127.0.0.1:$PORT mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
    tests/FeatureAccess.Tests/bin/Release/net48/FeatureAccess.Tests.dll

#!/usr/bin/env bash
# Builds and starts the site on fresh databases and mail as ./start.sh does, runs the tests against
# it and stops what it started.
set -euo pipefail
cd "$(dirname "$0")"
./start.sh stop
rm -rf run
trap './start.sh stop' EXIT
./start.sh
dotnet test tests/CustomerServiceLog.Tests.vbproj -nologo

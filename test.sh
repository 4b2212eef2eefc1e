#!/bin/bash
# Builds, starts a fresh site and database, runs the tests, and stops what it started.
set -e
cd "$(dirname "$0")"
FRESH=1 ./start.sh
export SITE_URL=http://${HOST:-127.0.0.1}:${PORT:-8080} DB_SERVER=${HOST:-127.0.0.1}
trap ./stop.sh EXIT
dotnet test tests/Tests.vbproj -nologo -v q --filter "FullyQualifiedName~BeforeSetup"
dotnet test tests/Tests.vbproj -nologo -v q --no-build --filter "FullyQualifiedName!~BeforeSetup"

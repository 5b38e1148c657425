#!/bin/sh
# Builds everything and runs the tests (on Mono, under Xvfb, against the database that db/start.sh starts).
set -e
cd "$(dirname "$0")"
sh db/start.sh
dotnet build SytaVan.slnx -nologo -clp:ErrorsOnly
xvfb-run -a env MONO_IOMAP=all dotnet test tests/SytaVan.Tests.vbproj --no-build "$@"

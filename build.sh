#!/usr/bin/env bash
# Builds the site into 006_www/src/bin (its web root's bin), the stand-ins and the tests.
set -eu
cd "$(dirname "$0")"
exec 9>/tmp/www-build.lock
flock 9
for p in stubs/SqlServer/SqlServer.vbproj 006_www/src/www.vbproj tests/WwwTests/WwwTests.vbproj; do
  [ -f "$p" ] || continue
  dotnet build "$p" -nologo -v q -clp:ErrorsOnly
done

#!/usr/bin/env bash
# Builds Hitch, its stand-ins and its tests, then runs the tests under Mono and Xvfb.
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/Hitch.Tests
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a mono "$runner" tests/Hitch.Tests/bin/Debug/net48/Hitch.Tests.dll -parallel none |
  awk '{ print } /Total: / { gsub(",", ""); t = $3; e = $5; f = $7; s = $9 }
       END { print "xunit: " t - e - f - s " passed, " e + f " failed, " s " skipped" }'

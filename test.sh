#!/usr/bin/env bash
# Builds every part, then runs every test assembly under Mono, the collector's windows under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build SydeFen.slnx -c Release
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  001_WsSearchCollect/tests/bin/Release/net48/WsSearchCollect.Tests.dll \
  003_SydeFenUI/tests/bin/Release/net48/SydeFenUI.Tests.dll -parallel none -noshadow

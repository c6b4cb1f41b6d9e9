#!/usr/bin/env bash
# Builds every part (RalmeLix, EwayBill, WindowsApplication1, the stand-ins) and runs the tests
# under Mono in a virtual display, with a settings folder of their own (XDG_CONFIG_HOME) so a
# user's settings are never touched. MariaDB must be running (scripts/start-db.sh).
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build RalmeLix.slnx -c Debug
pkgs="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')"
runner="$pkgs/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
cd tests/RalmeLix.Tests/bin/Debug
XDG_CONFIG_HOME="$(mktemp -d)" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1600x1000x24" mono "$runner" RalmeLix.Tests.dll -noshadow -parallel none

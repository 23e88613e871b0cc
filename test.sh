#!/bin/sh
# Builds every part and runs every test under Mono and Xvfb (see README).
set -e
cd "$(dirname "$0")"
dotnet build YKU0000MENU.slnx -nologo -v q -clp:ErrorsOnly
PKGS=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
RUNNER="$PKGS/xunit.runner.console/2.9.3/tools/net452/xunit.console.exe"
export MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1600x1200x24" mono "$RUNNER" \
  002_YKU0000MENU/tests/bin/Debug/net48/YKU0000MENU.Tests.dll \
  001_PELNOTRACRMActiveReports/tests/bin/Debug/net48/PELNOTRA.CRM.ActiveReports.Tests.dll \
  -parallel none -noshadow "$@"

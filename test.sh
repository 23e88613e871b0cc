#!/bin/sh
# Builds every part and runs every test under Mono and Xvfb (see README).
set -e
cd "$(dirname "$0")"
dotnet build YKU0000MENU.slnx -nologo -v q -clp:ErrorsOnly
PKGS=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
RUNNER="$PKGS/xunit.runner.console/2.9.3/tools/net452/xunit.console.exe"
export MONO_IOMAP=all
LOG=$(mktemp)
trap 'rm -f "$LOG"' EXIT
run() {
  xvfb-run -a -s "-screen 0 1600x1200x24" mono "$RUNNER" \
    YKU0000_MENU/tests/bin/Debug/net48/YKU0000MENU.Tests.dll \
    PELNOTRA.CRM.ActiveReports/tests/bin/Debug/net48/PELNOTRA.CRM.ActiveReports.Tests.dll \
    -parallel none -noshadow "$@" >"$LOG" 2>&1
}
# Now and then Mono finds no display on the fresh Xvfb ("Could not open display"): then once more.
RC=0
run "$@" || RC=$?
if grep -q "Could not open display" "$LOG"; then RC=0; run "$@" || RC=$?; fi
cat "$LOG"
exit $RC

#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono and Xvfb against MariaDB
# (database veltatia on 127.0.0.1, loaded from db/schema.sql). Prints "N passed, N failed" last.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/SolviVo.Tests -nologo -v q || exit 1
pkgs="${NUGET_PACKAGES:-$HOME/.nuget/packages}"
log=$(mktemp)
cd tests/SolviVo.Tests/bin/Debug/net48
# A window manager inside the X server: Mono raises Form.Activated, where most forms load, only under one.
LANG=pt_BR.UTF-8 MONO_IOMAP=all timeout 45m xvfb-run -a bash -c "matchbox-window-manager -use_titlebar no >/dev/null 2>&1 & sleep 1; \
    mono '$pkgs/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe' SolviVo.Tests.dll -noshadow -parallel none -verbose" > "$log" 2>&1 < /dev/null
cat "$log"
line=$(grep -E "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+" "$log" | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line"); errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line"); skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
if [ -z "$line" ]; then total=0; errors=1; failed=0; skipped=0; fi
failed=$((failed + errors))
echo "$((total - failed - skipped)) passed, $failed failed"
[ "$failed" -eq 0 ] && [ "$total" -gt 0 ]

#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono on a virtual display.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/TAcctAnalyzer.Tests.vbproj -c Release -nologo -v q -clp:"ErrorsOnly;NoSummary" || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
log=$(mktemp)
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/bin/Release/net48/TAcctAnalyzer.Tests.dll -parallel none -noshadow -noappdomain 2>&1 | tee "$log"
read -r total errors failed skipped < <(grep -oE "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$log" | tail -1 | grep -oE "[0-9]+" | tr '\n' ' ')
echo "$((${total:-0} - ${errors:-0} - ${failed:-0} - ${skipped:-0})) passed, $((${errors:-0} + ${failed:-0})) failed"
# Mono's WinForms can fail in a finalizer after the summary, so the summary decides the result.
[ -n "${total:-}" ] && [ "$total" -gt 0 ] && [ "$((errors + failed))" -eq 0 ]

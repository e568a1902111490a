#!/usr/bin/env bash
# Builds every part of the suite and runs every test project under Mono.
# Needs an X display for the WinForms tests: starts Xvfb on :99 when DISPLAY is not set.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG="${LANG:-en_GB.UTF-8}"
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1280x1024x24 -noreset >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 2
fi
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
parts="GarnoLix LinkMonitor TellaRix SSMTSetupApplication"
status=0 passed=0 failed=0
for part in $parts; do
  for proj in "$part"/src/*.??proj "$part"/test/*.??proj; do
    dotnet build "$proj" -nologo -v q -clp:ErrorsOnly || status=1
  done
  for proj in "$part"/test/*.??proj; do
    dll="$(dirname "$proj")/bin/Debug/net48/$(basename "${proj%.*}").dll"
    # The program stand-ins beside the tests are on PATH, as in the README's start commands.
    out="$(PATH="$(cd "$(dirname "$dll")" && pwd):$PATH" mono "$runner" "$dll" -noshadow 2>&1)" || status=1
    echo "$out"
    summary="$(grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' <<<"$out" | tail -1)"
    read -r total errors fails skips < <(grep -oE '[0-9]+' <<<"$summary" | tr '\n' ' ')
    passed=$((passed + ${total:-0} - ${errors:-0} - ${fails:-0} - ${skips:-0}))
    failed=$((failed + ${errors:-0} + ${fails:-0}))
    [ -n "$summary" ] || { failed=$((failed + 1)); status=1; }
  done
done
echo "$passed passed, $failed failed"
exit $status

#!/usr/bin/env bash
# The README's test command (after the build): the C# tests in one test host, then each VB test class in a test host
# of its own. The VB tests drive the main program's forms through its default instances and its settings, which one
# class leaves behind for the next, and under Mono's WinForms a modal dialog of one class may end one of the next.
# A host that fails is run up to twice more (Mono's WinForms now and then crashes a host that draws from two threads),
# so a real failure still fails; a hung test is stopped after 5 minutes. The failures' messages are printed again at
# the end, where CI's log shows them.
set -u
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
# The program's company folder, where tienda_Sql.exe keeps its user.config and the main menu looks for it (the test
# host keeps its own settings elsewhere): without it the menu's start shows an error box on a machine's first run.
mkdir -p "${XDG_DATA_HOME:-$HOME/.local/share}/RennonoInformatica"
logs=$(mktemp -d)
run() {
  timeout 20m xvfb-run -a dotnet test "$@" --no-build --blame-hang-timeout 5m --blame-hang-dump-type none 2>&1 | tee -a "$logs/$log"
  return "${PIPESTATUS[0]}"
}
# The host, and up to twice more after a pause (a host that failed at once is not started again on its heels).
tries() { run "$@" || { sleep 5; run "$@"; } || { sleep 5; run "$@"; }; }
failed=""
log=Tests.CS
tries tests/CS/Tests.CS.csproj || failed="$failed Tests.CS"
classes=$(xvfb-run -a dotnet test tests/VB/Tests.VB.vbproj --no-build --list-tests | sed -n 's/^ *Tests\.VB\.\([A-Za-z0-9_]*\)\..*/\1/p' | sort -u)
[ -n "$classes" ] || failed="$failed Tests.VB(no tests listed)"
for c in $classes; do
  f="FullyQualifiedName~Tests.VB.$c."
  log=$c
  tries tests/VB/Tests.VB.vbproj --filter "$f" || failed="$failed $c"
done
for c in $failed; do
  echo "== $c"
  grep -v "^ *at \|^\s*$" "$logs/$c" | grep -i -A8 "^ *Failed \|aborted\|inactivity" | head -80
done
[ -z "$failed" ] || { echo "failed:$failed"; exit 1; }
echo "all test classes passed"

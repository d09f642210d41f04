#!/usr/bin/env bash
# The README's test command (after the build): the C# tests in one test host, then each VB test class in a test host
# of its own. The VB tests drive the main program's forms through its default instances and its settings, which one
# class leaves behind for the next, and under Mono's WinForms a modal dialog of one class may end one of the next.
# A host that fails is run once more (Mono's WinForms now and then crashes a host that draws from two threads), so a
# real failure still fails; a hung test is stopped after 5 minutes.
set -u
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
# The program's company folder, where tienda_Sql.exe keeps its user.config and the main menu looks for it (the test
# host keeps its own settings elsewhere): without it the menu's start shows an error box on a machine's first run.
mkdir -p "${XDG_DATA_HOME:-$HOME/.local/share}/RennonoInformatica"
run() { timeout 20m xvfb-run -a dotnet test "$@" --no-build --blame-hang-timeout 5m --blame-hang-dump-type none; }
failed=""
run tests/CS/Tests.CS.csproj || run tests/CS/Tests.CS.csproj || failed="$failed Tests.CS"
classes=$(xvfb-run -a dotnet test tests/VB/Tests.VB.vbproj --no-build --list-tests | sed -n 's/^ *Tests\.VB\.\([A-Za-z0-9_]*\)\..*/\1/p' | sort -u)
[ -n "$classes" ] || failed="$failed Tests.VB(no tests listed)"
for c in $classes; do
  f="FullyQualifiedName~Tests.VB.$c."
  run tests/VB/Tests.VB.vbproj --filter "$f" || run tests/VB/Tests.VB.vbproj --filter "$f" || failed="$failed $c"
done
[ -z "$failed" ] || { echo "failed:$failed"; exit 1; }
echo "all test classes passed"

#!/usr/bin/env bash
# Builds the solution and runs its test projects under Mono (and Xvfb), with the SQL Server stand-in up.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build EvdeLia.sln -nologo -v q -clp:ErrorsOnly
if [ -x stubs/SqlServer/up.sh ] && grep -q 'stubs\\SqlServer' EvdeLia.sln; then
  stubs/SqlServer/up.sh
  trap 'stubs/SqlServer/down.sh || true' EXIT
fi
cp -f "$HOME"/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/* bin/
mkdir -p bin/RECURSOS/XLS bin/RECURSOS/DOC bin/RECURSOS/PDF   # the folders the program writes its documents to, as start.sh makes them
mapfile -t dlls < <(grep -oP '"tests\\[^"\\]+\\\K[^"\\]+(?=\.vbproj")' EvdeLia.sln)
# One Xvfb per test assembly on a display number it picks itself when ready (xvfb-run -a can race another run for one).
with_x() {
  local f x rc; f=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp 3>"$f" 2>/dev/null & x=$!
  while [ ! -s "$f" ] && kill -0 "$x" 2>/dev/null; do sleep 0.1; done
  DISPLAY=":$(cat "$f")" "$@"; rc=$?
  kill "$x"; wait "$x" 2>/dev/null; rm -f "$f"; return $rc
}
: > .test.out
status=0
for t in "${dlls[@]}"; do
  # One Mono process per test assembly, run in the runner's own domain: Mono's application domains don't survive
  # several in a row, and unloading one can hang on its timers.
  (cd bin && MONO_IOMAP=all LANG=es_ES.UTF-8 with_x \
    timeout 900 mono xunit.console.exe "$t.dll" -noshadow -parallel none -appdomains denied) 2>&1 | tee -a .test.out || status=1
done
sum() { grep -oP "$1: \K[0-9]+" .test.out | paste -sd+ | bc; }
total=$(sum Total); failed=$(( $(sum Failed) + $(sum Errors) )); skipped=$(sum Skipped)
echo "$((total - failed - skipped)) passed, ${failed} failed, ${skipped} skipped"
exit $status

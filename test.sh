#!/usr/bin/env bash
# Builds the solution and runs every test project under Mono (and Xvfb), with the SQL Server stand-in up.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build EvdeLia.sln -nologo -v q -clp:ErrorsOnly
if [ -x stubs/SqlServer/up.sh ]; then
  stubs/SqlServer/up.sh
  trap 'stubs/SqlServer/down.sh || true' EXIT
fi
cp -f "$HOME"/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/* bin/
mapfile -t dlls < <(cd bin && ls *.Tests.dll)
cd bin
set +e
MONO_IOMAP=all LANG=es_ES.UTF-8 xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono xunit.console.exe "${dlls[@]}" -noshadow -parallel none 2>&1 | tee ../.test.out
status=${PIPESTATUS[0]}
set -e
total=$(grep -oP 'Total: \K[0-9]+' ../.test.out | paste -sd+ | bc)
failed=$(grep -oP 'Failed: \K[0-9]+' ../.test.out | paste -sd+ | bc)
errors=$(grep -oP 'Errors: \K[0-9]+' ../.test.out | paste -sd+ | bc)
skipped=$(grep -oP 'Skipped: \K[0-9]+' ../.test.out | paste -sd+ | bc)
failed=$((failed + errors))
echo "$((total - failed - skipped)) passed, ${failed} failed, ${skipped} skipped"
exit $status

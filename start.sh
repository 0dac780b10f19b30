#!/usr/bin/env bash
# Starts the program: builds it, brings up PostgreSQL and the SQL Server stand-in (loading database/ when missing),
# then runs bin/EvdeLia.exe under Mono (under Xvfb where there is no display). Both servers stop when it ends.
set -euo pipefail
cd "$(dirname "$0")"
./deps.sh
dotnet build EvdeLia.sln -nologo -v q -clp:ErrorsOnly
stubs/SqlServer/up.sh
trap 'stubs/SqlServer/down.sh || true' EXIT
# "C:" is where Mono puts what the program writes to C:\ (the direct-debit files of Cuaderno 19).
mkdir -p bin/RECURSOS/XLS bin/RECURSOS/DOC bin/RECURSOS/PDF "bin/C:"
cd bin
export MONO_IOMAP=all LANG=es_ES.UTF-8
if [ -n "${DISPLAY:-}" ]; then
  mono EvdeLia.exe "$@"
else
  xvfb-run -a -s "-screen 0 1280x1024x24" mono EvdeLia.exe "$@"
fi

#!/usr/bin/env bash
# Builds both parts and runs every test under a virtual display (Windows Forms needs one).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build 002_Planificador/src/Planificador.vbproj
dotnet build 001_WindowsApplication1/src/WindowsApplication1.vbproj
pasados=0; fallados=0; estado=0
for t in 002_Planificador/tests/Planificador.Tests.vbproj 001_WindowsApplication1/tests/WindowsApplication1.Tests.vbproj; do
    salida=$(mktemp)
    timeout 1800 xvfb-run -a dotnet test "$t" --blame-hang-timeout 5m --blame-hang-dump-type none 2>&1 | tee "$salida" || estado=1
    p=$(grep -oE 'Passed: +[0-9]+' "$salida" | grep -oE '[0-9]+' | paste -sd+ | bc || true)
    f=$(grep -oE 'Failed: +[0-9]+' "$salida" | grep -oE '[0-9]+' | paste -sd+ | bc || true)
    pasados=$((pasados + ${p:-0})); fallados=$((fallados + ${f:-0}))
    rm -f "$salida"
done
echo "$pasados passed, $fallados failed"
exit $estado

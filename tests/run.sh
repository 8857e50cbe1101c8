#!/usr/bin/env bash
# Builds the program and its tests, and runs every test under Mono in Xvfb, one at a time.
# The saved configuration goes to a throw-away HOME, so the user's own is left alone.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/TRACTORPT.Tests -nologo -v q -clp:ErrorsOnly
cd tests/TRACTORPT.Tests/bin/Debug
salida=$(mktemp)
estado=0
HOME=$(mktemp -d) MONO_IOMAP=all xvfb-run -a mono xunit.console.exe TRACTORPT.Tests.dll -parallel none -noappdomain "$@" 2>&1 | tee "$salida" || estado=$?
resumen=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' "$salida" | tail -1 || true)
if [ -z "$resumen" ]; then
    echo "The test runner ended without its summary (exit $estado)."
    exit 1
fi
total=$(echo "$resumen" | sed -E 's/Total: ([0-9]+).*/\1/')
fallos=$(echo "$resumen" | sed -E 's/.*Errors: ([0-9]+), Failed: ([0-9]+)/\1 + \2/')
echo "$((total - (fallos))) passed, $((fallos)) failed"
exit $estado

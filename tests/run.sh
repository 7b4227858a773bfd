#!/usr/bin/env bash
# Builds the program, its tests and the stand-in cash-desk service, starts the service on
# 127.0.0.1 with the tests' data, runs the tests under Mono on Xvfb and ends with the counts.
set -eu
cd "$(dirname "$0")/.."
dotnet build stubs/ws_caja_foxpro/ws_caja_foxpro.vbproj -nologo -v q
dotnet build tests/Reportes.Tests.vbproj -nologo -v q
mono stubs/ws_caja_foxpro/bin/Debug/net48/ws_caja_foxpro.exe tests/data/bitacora.xml &
servicio=$!
trap 'kill $servicio' EXIT
for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/8733) 2>/dev/null && break; sleep 0.2; done
cd tests/bin/Debug/net48
rm -f reportes-tests.db resultados.xml
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  Reportes.Tests.dll -parallel none -xml resultados.xml || true
passed=$(grep -o 'passed="[0-9]*"' resultados.xml | head -1 | tr -dc 0-9)
failed=$(grep -o 'failed="[0-9]*"' resultados.xml | head -1 | tr -dc 0-9)
echo "${passed:=0} passed, ${failed:=1} failed"
[ "$failed" = 0 ] && [ "$passed" -gt 0 ]

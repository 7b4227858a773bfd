#!/usr/bin/env bash
# Starts the stand-in cash-desk service on its sample data, then Reportes.exe under Mono, on
# $DISPLAY or, where there is none, on Xvfb.
set -eu
cd "$(dirname "$0")"
dotnet build stubs/ws_caja_foxpro/ws_caja_foxpro.vbproj -nologo -v q
dotnet build src/Reportes.vbproj -nologo -v q
mono stubs/ws_caja_foxpro/bin/Debug/net48/ws_caja_foxpro.exe stubs/ws_caja_foxpro/bitacora.xml &
servicio=$!
trap 'kill $servicio' EXIT
for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/8733) 2>/dev/null && break; sleep 0.2; done
cd src/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then mono Reportes.exe; else xvfb-run -a mono Reportes.exe; fi

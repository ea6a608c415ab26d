#!/usr/bin/env bash
# Starts SelnoNix on a display (Xvfb when none is set) with what it needs from stubs/:
# the SQL Server stand-in (127.0.0.1:${SQL_PORT:-1433}, login sa / ${SQL_PASSWORD:-selnonix}, data in ${SELNONIX_DATA:-./data})
# and the e-invoice stand-in (127.0.0.1:${EINVOICE_PORT:-5050}); the printer stand-in, CUPS with a PDF queue, by .ci/printer.sh.
set -eo pipefail
cd "$(dirname "$0")"
SQL_PORT=${SQL_PORT:-1433}; EINVOICE_PORT=${EINVOICE_PORT:-5050}
DATA=$(realpath -m "${SELNONIX_DATA:-./data}"); mkdir -p "$DATA"
dotnet build stubs/SqlServer/SqlServer.vbproj -c Release -v q -nologo
dotnet build stubs/EInvoice/EInvoice.vbproj -c Release -v q -nologo
dotnet build src/SelnoNix.vbproj -c Release -v q -nologo
bash .ci/printer.sh
dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll --port "$SQL_PORT" --data "$DATA" --user sa --password "${SQL_PASSWORD:-selnonix}" &
SQL_PID=$!
dotnet stubs/EInvoice/bin/Release/net10.0/EInvoice.dll --port "$EINVOICE_PORT" &
EINV_PID=$!
trap 'kill $SQL_PID $EINV_PID 2>/dev/null' EXIT
export MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then RUN="xvfb-run -a -s '-screen 0 1600x1000x24'"; else RUN=""; fi
eval $RUN mono src/bin/Release/net48/SelnoNix.exe

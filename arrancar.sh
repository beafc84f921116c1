#!/usr/bin/env bash
# Starts the program here: builds it, lays the configuration for this machine and the SQL Server
# stand-in beside it, starts the stand-in servers (SOAP services, FTP, HTTP downloads) and then the
# program under Mono (and Xvfb when there is no display).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build FormacionEmpresarial.sln -nologo -clp:ErrorsOnly
SALIDA=002_FormacionEmpresarial/src/bin/Debug
cp stubs/FormacionEmpresarial.exe.config stubs/SqlServer/bin/Debug/SqlServerSimulado.dll stubs/SqlServer/forcem2001.txt "$SALIDA/"
trap 'kill $(jobs -p) 2>/dev/null || true' EXIT
mono stubs/Servicios/bin/Debug/Servicios.exe &
export MONO_IOMAP=all
if [[ -n "${DISPLAY:-}" ]]; then
  mono "$SALIDA/FormacionEmpresarial.exe"
else
  xvfb-run -a mono "$SALIDA/FormacionEmpresarial.exe"
fi

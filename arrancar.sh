#!/usr/bin/env bash
# Starts the program here: builds it, lays the configuration for this machine and the stand-ins
# beside it (SQL Server provider, Office automation, SubirFTP, Actualizador), starts the stand-in
# servers (SOAP services on 8090, FTP on 2121, HTTP downloads on 8081, all on 127.0.0.1) and then
# the program under Mono (and Xvfb when there is no display).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build FormacionEmpresarial.sln -nologo -clp:ErrorsOnly
SALIDA=FormacionEmpresarial/src/bin/Debug
cp stubs/FormacionEmpresarial.exe.config stubs/SqlServer/bin/Debug/SqlServerSimulado.dll stubs/SqlServer/forcem2001.txt "$SALIDA/"
cp stubs/Office/bin/Debug/*.dll "$SALIDA/"
mkdir -p "$SALIDA/SubirFTP" "$SALIDA/Actualizador" "$SALIDA/ServidorArchivos"
cp stubs/SubirFTP/bin/Debug/SubirFTP.exe "$SALIDA/SubirFTP/"
cp stubs/Actualizador/bin/Debug/Actualizador.exe "$SALIDA/Actualizador/"
trap 'kill $(jobs -p) 2>/dev/null || true' EXIT
# The distribution service reads the modules from the data file the program writes (DatosSimulados).
mono stubs/Servicios/bin/Debug/Servicios.exe "$SALIDA/Datos/forcem2001.txt" &
/usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 2121 -w -u formacion -P formacion -d "$SALIDA/ServidorArchivos" &
/usr/bin/python3 -m http.server 8081 --bind 127.0.0.1 --directory "$SALIDA/ServidorArchivos" &
export MONO_IOMAP=all
# The program was made for Spanish Windows: dates and numbers in the es-ES culture.
if [[ -n "${DISPLAY:-}" ]]; then
  LC_ALL=es_ES.UTF-8 mono "$SALIDA/FormacionEmpresarial.exe" "$@"
else
  xvfb-run -a env LC_ALL=es_ES.UTF-8 mono "$SALIDA/FormacionEmpresarial.exe" "$@"
fi

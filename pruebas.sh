#!/usr/bin/env bash
# Builds the whole solution and runs the NUnit tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build FormacionEmpresarial.sln -nologo -clp:ErrorsOnly
export MONO_IOMAP=all
# A crash of the runtime ends the run at once (no debugger is forked, which can hang it).
export MONO_DEBUG=no-gdb-backtrace
# libgdiplus can free a font or an image twice when the finalizer thread deletes one while a window
# creates its own: a large nursery leaves closed windows' fonts and images to the collection between tests.
export MONO_GC_PARAMS=nursery-size=256m
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
  tests/FormacionEmpresarial.Tests/bin/Debug/FormacionEmpresarial.Tests.dll --noresult --workers=1 --inprocess

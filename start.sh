#!/usr/bin/env bash
# Builds and starts Metropolis Launcher: start.sh [database [rombase]]
set -e
here="$(cd "$(dirname "$0")" && pwd)"
dotnet build "$here/003_MetropolisLauncher/src/MetropolisLauncher.vbproj" -nologo -v q
export MONO_IOMAP=all
exe="$here/003_MetropolisLauncher/src/bin/Debug/net48/Metropolis_Launcher.exe"
if [ -n "${DISPLAY:-}" ]; then exec mono "$exe" "$@"; else exec xvfb-run -a mono "$exe" "$@"; fi

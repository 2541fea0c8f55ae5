#!/usr/bin/env bash
# Builds and runs the tests under Mono and Xvfb with the stand-ins in stubs/: the download site,
# the registry, the fonts folder, CallSearch's FCCdata.db and the browser/PDF viewer.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
bash "$root/stubs/site/start.sh"
dotnet build "$root/tests/EvveNo.Tests.vbproj" -v q -nologo
bash "$root/stubs/prepare.sh" "$root/tests/bin/Debug/net48"
export MONO_REGISTRY_PATH=$root/stubs/registry BROWSER=$root/stubs/viewer.sh
xvfb-run -a dotnet test "$root/tests/EvveNo.Tests.vbproj" --no-build

#!/usr/bin/env bash
# Starts the program under Mono with its stand-ins: the download site (stubs/site), the Windows
# registry (stubs/registry), the Windows fonts folder and CallSearch's FCCdata.db (stubs/prepare.sh).
# It runs in its output folder, where it reads Table.sql and its images. Uses Xvfb without a screen.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
bash "$root/stubs/site/start.sh"
dotnet build "$root/src/EvveNo.vbproj" -v q -nologo
out=$root/src/bin/Debug/net48
bash "$root/stubs/prepare.sh" "$out"
cd "$out"
export MONO_REGISTRY_PATH=$root/stubs/registry BROWSER=${BROWSER:-$root/stubs/viewer.sh}
if [ -z "$DISPLAY" ]; then exec xvfb-run -a mono EvveNo.exe; fi
exec mono EvveNo.exe

#!/usr/bin/env bash
# Builds everything and runs all tests under Mono and Xvfb; ends with "N passed, N failed".
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
tests=(002_P24QP/tests/P24QP.Tests.vbproj 001_OBVOLIN/tests/OBVOLIN.Tests.vbproj)
bash "$root/scripts/build.sh" "${tests[@]/#/$root/}"
dlls=()
for project in "${tests[@]}"; do
  dlls+=("$root/$(dirname "$project")/bin/Release/net48/$(basename "$project" .vbproj).dll")
done
# The tests run in a new folder, where they link the device stand-ins as the ports they name.
run=$(mktemp -d)
cd "$run"
# OBVOLIN reads its C:\My_setting\... files here, on a copy of the shipped ones.
bash "$root/scripts/runfolder.sh"
status=0
RUN_FOLDER="$run" LD_PRELOAD="$root/stubs/serial/bin/ptyioctl.so" MONO_IOMAP=all xvfb-run -a \
  mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
  "${dlls[@]}" -noshadow -parallel none -xml "$run/results.xml" || status=$?
python3 - "$run/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
runs = ET.parse(sys.argv[1]).getroot().findall("assembly")
print(f"{sum(int(a.get('passed')) for a in runs)} passed, {sum(int(a.get('failed')) + int(a.get('errors', 0)) for a in runs)} failed")
PY
exit $status

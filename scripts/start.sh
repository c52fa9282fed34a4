#!/usr/bin/env bash
# Starts one program with the stand-ins it needs: scripts/start.sh p24qp | obvolin
# It builds first and runs in a folder of its own, on copies, so a run never changes the shipped files.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
out=bin/Release/net48
case "$1" in
  p24qp)
    bash "$root/scripts/build.sh" "$root/002_P24QP/src/P24QP.vbproj" "$root/stubs/PicBootDevice/PicBootDevice.vbproj"
    run=$(mktemp -d)
    cd "$run"
    # The device stand-in answers behind a pseudo-terminal named as the settings file's port.
    port=$(sed -n 's/^PORT=//p' "$root/002_P24QP/src/$out/P24QP.ini" | tr -d '\r')
    socat PTY,link="$port",raw,echo=0 EXEC:"mono $root/stubs/PicBootDevice/$out/PicBootDevice.exe" &
    trap 'kill %1 2>/dev/null' EXIT
    sleep 1
    LD_PRELOAD="$root/stubs/serial/bin/ptyioctl.so" mono "$root/002_P24QP/src/$out/P24QP.exe"
    ;;
  obvolin)
    bash "$root/scripts/build.sh" "$root/001_OBVOLIN/src/OBVOLIN.vbproj" "$root/stubs/GyroUnit/GyroUnit.vbproj"
    # The first start lays the run folder from the shipped files, so the code's C:\My_setting\...
    # paths resolve to a copy that keeps the preferences; the unit keeps its settings in
    # run/unit.bin from one start to the next.
    run="$root/run/obvolin"
    [ -d "$run" ] || { mkdir -p "$run" && cd "$run" && bash "$root/scripts/runfolder.sh"; }
    cd "$run"
    # The unit stand-in answers behind a pseudo-terminal linked as COM3, where the driver finds it.
    socat PTY,link=COM3,raw,echo=0 EXEC:"mono $root/stubs/GyroUnit/$out/GyroUnit.exe $root/run/unit.bin" &
    trap 'kill %1 2>/dev/null' EXIT
    sleep 1
    MONO_IOMAP=all LD_PRELOAD="$root/stubs/serial/bin/ptyioctl.so" mono "$root/001_OBVOLIN/src/$out/OBVOLIN.exe"
    ;;
  *)
    echo "usage: $0 p24qp | obvolin" >&2
    exit 2
    ;;
esac

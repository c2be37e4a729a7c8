#!/usr/bin/env bash
# Builds if needed, starts the device stand-in on loopback, then the program from its output
# folder under Mono (under xvfb-run where there is no display). Options go to the stand-in.
set -e
cd "$(dirname "$0")"
out=src/bin/Debug/net48
box=stubs/DeviceStandIn/bin/Debug/net48/DeviceStandIn.exe
[ -f "$out/TelmeMex.exe" ] || dotnet build src/TelmeMex.vbproj -v q -nologo
[ -f "$box" ] || dotnet build stubs/DeviceStandIn/DeviceStandIn.vbproj -v q -nologo
gcc -shared -fPIC -O2 -o "$out/libwinstub.so" stubs/winstub.c
cp stubs/TelmeMex.exe.config "$out/"
mono "$box" "$@" &
box_pid=$!
trap 'kill $box_pid 2>/dev/null' EXIT
cd "$out"
if [ -n "$DISPLAY" ]; then
  MONO_IOMAP=all mono TelmeMex.exe
else
  MONO_IOMAP=all xvfb-run -a mono TelmeMex.exe
fi

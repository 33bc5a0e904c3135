#!/usr/bin/env bash
# Starts the program with the stand-ins of stubs/: builds it, lays out the working folder run/,
# starts the gyro unit's stand-in on a pseudo-terminal linked there as COM7 and runs the program
# under Mono, on the display in DISPLAY or else under xvfb-run.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
work="$root/run"

dotnet build "$root/src/SYTATEC.vbproj" -c Release -nologo -v q
dotnet build "$root/stubs/unit/Unit.vbproj" -c Release -nologo -v q
mkdir -p "$work/C:"
cp -r "$root/src/bin/Release/net48/." "$root/stubs/CDM20600.exe" "$work/"
gcc -shared -fPIC -o "$work/libftd2xx.so" "$root/stubs/ftd2xx/ftd2xx.c" -ldl
[ -d "$work/C:/My_setting" ] || cp -r "$root/src/My_setting" "$work/C:/My_setting"
ln -sfn C:/My_setting "$work"/'C:\My_setting'
page="$work/http:/www.heli-vendor.example/updates/3g_update"
mkdir -p "$page"
cp "$root/stubs/update-page.sh" "$page/3g_update.html"

cd "$work"
rm -f COM7 unit-port
socat pty,raw,echo=0,link=COM7 pty,raw,echo=0,link=unit-port &
socat_pid=$!
trap 'kill $socat_pid 2>/dev/null || true' EXIT
while [ ! -e unit-port ]; do sleep 0.1; done
# When the unit's stand-in stops, so does its port, as when the unit is unplugged.
(mono "$root/stubs/unit/bin/Release/net48/unit.exe" unit-port || true; kill $socat_pid 2>/dev/null) &

run=(env MONO_IOMAP=all LD_LIBRARY_PATH="$work" LD_PRELOAD="$work/libftd2xx.so" mono "3G V3.0.exe")
if [ -n "${DISPLAY:-}" ]; then "${run[@]}"; else xvfb-run -a "${run[@]}"; fi

#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, and runs the tests under Mono on a virtual
# display, with the USB adapter's driver stand-in mapped and preloaded.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
out="$root/tests/bin/Debug/net48"

dotnet build "$root/tests/SYTATEC.Tests.vbproj" -nologo -v q
gcc -shared -fPIC -o "$out/libftd2xx.so" "$root/stubs/ftd2xx/ftd2xx.c" -ldl
MONO_IOMAP=all xvfb-run -a dotnet test "$root/tests/SYTATEC.Tests.vbproj" --no-build -- \
    RunConfiguration.EnvironmentVariables.LD_PRELOAD="$out/libftd2xx.so" \
    RunConfiguration.EnvironmentVariables.LD_LIBRARY_PATH="$out"

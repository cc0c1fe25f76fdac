#!/usr/bin/env bash
# Builds CALNOTRA with its stand-ins and starts it on the user's display, or under Xvfb where there
# is none. The stand-ins' settings point at the sample files in stubs/ unless the user set them.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -nologo -v q
out=src/bin/Debug/net48
gcc -shared -fPIC -o "$out/libSMKBABEL_HOSTDRIVER.so" stubs/SMKBABEL_HOSTDRIVER.c -lm
export SMKBABEL_INPUTS="${SMKBABEL_INPUTS-$PWD/stubs/inputs.txt}"
export DIRECTINPUT_JOYSTICK="${DIRECTINPUT_JOYSTICK-$PWD/stubs/joystick.txt}"
export LANG=es_ES.UTF-8
if [ -n "${DISPLAY:-}" ]; then
  exec mono "$out/CALNOTRA.exe"
fi
exec xvfb-run -a mono "$out/CALNOTRA.exe"

#!/usr/bin/env bash
# Builds the program and its tests and runs them under Mono, with a virtual display for the
# windows and the serial-line shim for the instrument stand-in.
set -euo pipefail
root="$(cd "$(dirname "$0")/.." && pwd)"
lib="$root/stubs/ptyfix/libptyfix.so"
[ "$lib" -nt "$root/stubs/ptyfix/ptyfix.c" ] || gcc -shared -fPIC -o "$lib" "$root/stubs/ptyfix/ptyfix.c" -ldl
export LD_PRELOAD="$lib"
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :91 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  xvfb=$!
  trap 'kill $xvfb 2>/dev/null || true' EXIT
  export DISPLAY=:91
  sleep 1
fi
export MONO_IOMAP=all
# The forms' Windows font through its stand-in (stubs/fonts).
export FONTCONFIG_FILE="$root/stubs/fonts/fonts.conf"
dotnet test "$root/tests/MelroNex.Tests" "$@"

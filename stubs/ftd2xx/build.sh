#!/bin/sh
# Builds the stand-ins for the board's FTD2XX driver and for kernel32 (see ftd2xx.c and
# kernel32.c) into OUTDIR, under the names Mono looks for: FTD2XX.DLL / libFTD2XX.DLL.so and
# kernel32 / libkernel32.so.
set -e
out="${1:?usage: build.sh OUTDIR}"
here="$(cd "$(dirname "$0")" && pwd)"
mkdir -p "$out"
gcc -shared -fPIC -O2 -Wall -o "$out/libFTD2XX.DLL.so" "$here/ftd2xx.c"
gcc -shared -fPIC -O2 -Wall -o "$out/libkernel32.so" "$here/kernel32.c"
cp "$out/libFTD2XX.DLL.so" "$out/FTD2XX.DLL"
cp "$out/libkernel32.so" "$out/kernel32"

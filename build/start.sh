#!/bin/bash
# Starts a program of the suite from bin/ as it runs on Windows: with the path shim loaded (Mono 6 has no
# MONO_IOMAP), the short-date registry value seeded where missing and the build's font mapping (build/monoenv.sh).
# Usage: build/start.sh <Program> [arguments] (MelviZa's program is eVAT2008)
set -e
source "$(dirname "$0")/monoenv.sh"
cd "$(dirname "$0")/../bin"
prog=$1
shift
LD_PRELOAD="$PWD/libiomap.so" exec mono "$prog.exe" "$@"

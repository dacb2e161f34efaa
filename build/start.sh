#!/bin/bash
# Starts a program of the suite from bin/ as it runs on Windows: with the path shim loaded (Mono 6 has no
# MONO_IOMAP) and the registry value that Windows always has and the code reads (Control Panel\International
# sShortDate) seeded when missing. Usage: build/start.sh <Program> [arguments] (MelviZa's program is eVAT2008)
set -e
cd "$(dirname "$0")/../bin"
reg=~/.mono/registry/CurrentUser/"control panel"/international
if [ ! -f "$reg/values.xml" ]; then
  mkdir -p "$reg"
  printf '<values>\n<value name="sShortDate"\ntype="string">dd/MM/yyyy</value>\n</values>\n' > "$reg/values.xml"
fi
prog=$1
shift
LD_PRELOAD="$PWD/libiomap.so" exec mono "$prog.exe" "$@"

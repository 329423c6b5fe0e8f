#!/bin/bash
# Compila tutto ed esegue i test sotto Mono e Xvfb, con lo shim pty (stubs/shim) per la porta seriale.
set -e
cd "$(dirname "$0")/.."
gcc -shared -fPIC -o stubs/shim/porta_pty.so stubs/shim/porta_pty.c -ldl
dotnet build tests/Pressurizzazione.Tests -nologo -v q
MONO_IOMAP=all LD_PRELOAD=$PWD/stubs/shim/porta_pty.so timeout 900 xvfb-run -a dotnet test tests/Pressurizzazione.Tests --no-build

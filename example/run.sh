#!/usr/bin/env bash
# bash example/run.sh <productkey>: builds the example and the stand-ins, starts the licence stand-in
# on a loopback port (PORT, 8089 by default), runs the example against it, then stops the stand-in.
set -eu
cd "$(dirname "$0")/.."
port=${PORT:-8089}
mkdir -p stubs/bin && gcc -shared -fPIC -o stubs/bin/libkernel32.so stubs/kernel32.c
dotnet build -v q -nologo example/Example.vbproj >/dev/null
dotnet build -v q -nologo stubs/LicenseServer/LicenseServer.vbproj >/dev/null
mono stubs/LicenseServer/bin/Debug/net48/LicenseServer.exe "$port" &
trap 'kill $!' EXIT
until (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; do sleep 0.2; done
LD_LIBRARY_PATH="$PWD/stubs/bin" mono example/bin/Debug/net48/Example.exe "${1-}" "http://127.0.0.1:$port"

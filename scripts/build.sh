#!/usr/bin/env bash
# Builds the programs, their stand-ins and the tests (Release), and the serial helper.
set -e
cd "$(dirname "$0")/.."
mkdir -p stubs/serial/bin
gcc -shared -fPIC -o stubs/serial/bin/ptyioctl.so stubs/serial/ptyioctl.c -ldl
for project in "$@"; do
  dotnet build -c Release -nologo -v q "$project"
done

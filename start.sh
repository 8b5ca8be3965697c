#!/usr/bin/env bash
# Builds RendaVan and the stand-ins, starts the siren stand-in on the port given (default
# /dev/ttyUSB0, a link that needs root) and RendaVan under the modem-line shim, in the build folder
# where it finds Intelli.xml, Customer.xml and the language files. The stand-in stops with it.
set -e
cd "$(dirname "$0")"
poort=${1:-/dev/ttyUSB0}
dotnet build src -nologo -v q
dotnet build stubs/Sirene -nologo -v q
mkdir -p stubs/bin
gcc -shared -fPIC -o stubs/bin/libmodemlines.so stubs/modemlines.c -ldl
mono stubs/Sirene/bin/Debug/net48/Sirene.exe "$poort" stubs/Sirene/sirene.txt &
trap 'kill $!' EXIT
shim=$PWD/stubs/bin/libmodemlines.so
cd src/bin/Debug/net48
LD_PRELOAD=$shim mono RendaVan.exe

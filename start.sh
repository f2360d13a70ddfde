#!/usr/bin/env bash
# Builds Spotlight V2 and starts it with mono from run/, the folder it is installed in here: it holds
# the stand-in programs it starts and "C:/Sv2", where it downloads; the vendor stand-in answers it.
set -e
cd "$(dirname "$0")"
dotnet build src
mkdir -p "run/C:/Sv2"
cp -r stubs/programs/. run/
cd run
stubs=../stubs/vendor
"$stubs/with-vendor" mono ../src/bin/Debug/net48/Spotlightv2.exe

#!/bin/sh
# Builds the program and starts it under Mono in run/, where the code's fixed
# c:\U-Land\Ressources\ paths lead to the Ressources folder.
set -e
cd "$(dirname "$0")"
dotnet build src/ULand.vbproj -c Release -v q -nologo -clp:ErrorsOnly
cd run
MONO_IOMAP=all LANG=fr_FR.UTF-8 exec mono ../src/bin/Release/net48/ULand.exe

#!/usr/bin/env bash
# Builds the program and its stand-ins, puts the word-processor stand-in beside AppForms.exe,
# starts the licence-service stand-in and then the program on the DISPLAY it is given.
set -e
cd "$(dirname "$0")"
for project in src stubs/WordProcessor stubs/LicenceService; do dotnet build $project -nologo -v q; done
cp stubs/WordProcessor/bin/Debug/net48/WordProcessor.dll src/bin/Debug/net48/
mono stubs/LicenceService/bin/Debug/net48/LicenceService.exe & service=$!
trap 'kill $service' EXIT
cd src/bin/Debug/net48 && MONO_IOMAP=all mono AppForms.exe

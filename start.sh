#!/usr/bin/env bash
# Starts the wsMain stand-in on 127.0.0.1:50731, then the program; stops the stand-in when the program ends.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/EmailReaderController.vbproj -nologo -v q
dotnet build stubs/wsMain/wsMain.vbproj -nologo -v q
mono stubs/wsMain/bin/Debug/net48/wsMain.exe &
stub=$!
trap 'kill $stub' EXIT
mono src/bin/Debug/net48/EmailReaderController.exe

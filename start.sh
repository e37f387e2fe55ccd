#!/usr/bin/env bash
# Builds the program and starts it.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/EmailReaderController.vbproj -nologo -v q
mono src/bin/Debug/net48/EmailReaderController.exe

#!/bin/bash
# Builds the program and starts it.
cd "$(dirname "$0")"
dotnet build -nologo -v q src/ConfiguratoreVELVATEC.vbproj || exit 1
cd src/bin/Debug/net48
exec mono ConfiguratoreVELVATEC.exe

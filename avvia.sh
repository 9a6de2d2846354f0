#!/bin/bash
# Builds the program and the unit stand-in (stubs/Unita), starts the unit on a loopback port
# with the model and firmware given (default VELVATEC133 5.0), points COM1 at it and starts the
# program. A phone number typed here is a call to the unit. The unit stops when the program closes.
cd "$(dirname "$0")"
dotnet build -nologo -v q src/ConfiguratoreVELVATEC.vbproj || exit 1
dotnet build -nologo -v q stubs/Unita/Unita.vbproj || exit 1
porta=${PORTA_UNITA:-5005}
mono stubs/Unita/bin/Debug/net48/Unita.exe "$porta" "${1:-VELVATEC133}" "${2:-5.0}" <&0 &
unita=$!
sleep 1
COM1=$porta mono src/bin/Debug/net48/ConfiguratoreVELVATEC.exe
kill $unita

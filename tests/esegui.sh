#!/bin/bash
# Builds the program and its tests and runs the tests under a virtual display.
set -o pipefail
cd "$(dirname "$0")"
dotnet build -nologo -v q ConfiguratoreVELVATEC.Tests.vbproj || exit 1
cd bin/Debug/net48
xvfb-run -a mono xunit.console.exe ConfiguratoreVELVATEC.Tests.dll -noappdomain -parallel none "$@" |
    awk '{ print } /Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+/ {
        sub(/.*Total: /, ""); split($0, n, /[^0-9]+/)
        printf "xunit: %d passed, %d failed, %d skipped\n", n[1] - n[2] - n[3] - n[4], n[2] + n[3], n[4] }'

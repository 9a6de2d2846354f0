#!/bin/bash
# Builds the program and its tests and runs the tests under a virtual display.
cd "$(dirname "$0")"
dotnet build -nologo -v q ConfiguratoreVELVATEC.Tests.vbproj || exit 1
cd bin/Debug/net48
# The runner's own exit code is left aside: Mono may crash it while finalizing forms at exit,
# after the summary; the summary decides.
xvfb-run -a mono xunit.console.exe ConfiguratoreVELVATEC.Tests.dll -noappdomain -parallel none "$@" 2>&1 |
    awk '{ print; fflush() } /Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+/ {
        sub(/.*Total: /, ""); split($0, n, /[^0-9]+/); visto = 1; falliti = n[2] + n[3]
        printf "xunit: %d passed, %d failed, %d skipped\n", n[1] - n[2] - n[3] - n[4], falliti, n[4] }
        END { exit !(visto && falliti == 0) }'
status=$?
pkill -f "mono Unita.exe"
exit $status

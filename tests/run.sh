#!/bin/bash
# Builds everything and runs the xunit tests under Mono, on a virtual display where none is set.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build ChequePrinting.slnx -nologo -v quiet -clp:ErrorsOnly
home=$(mktemp -d)
# Windows Explorer's stand-in, found on the PATH as the program runs it.
export PATH="$PWD/stubs/explorer:$PATH"
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net452/xunit.console.exe)
# The printer's stand-in: Mono shows its print dialogs only where a printer is set up.
bash stubs/printer/start-printer.sh > "$home/printer.log" 2>&1
# cups-pdf writes a printed cheque into ~/PDF of the user who printed it.
export PRINTED_PDFS="$(getent passwd "$(id -un)" | cut -d: -f6)/PDF"
# The licence server's stand-in, reached through http_proxy as the program runs it.
mono stubs/LicenseServer/bin/Debug/net48/LicenseServer.exe 8642 > "$home/licence-server.log" &
server=$!
trap 'kill $server 2>/dev/null || true' EXIT
export http_proxy=http://127.0.0.1:8642
cd tests/ChequePrinting.Tests/bin/Debug/net48
set +e
HOME="$home" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
    mono "$runner" ChequePrinting.Tests.dll -parallel none -noshadow "$@" | tee "$home/out.txt"
status=${PIPESTATUS[0]}
set -e
# The runner's summary, as "N passed, N failed".
awk -F'[:,] *' '/Total:/ { print $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed" }' "$home/out.txt"
exit "$status"

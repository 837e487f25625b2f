#!/usr/bin/env bash
# Builds the program if needed and starts it in the working folder given (default: ./work), where it
# keeps Journal.mdb. Without a display it runs in a virtual one (xvfb-run).
set -euo pipefail
top=$(cd "$(dirname "$0")" && pwd)
dotnet build -c Debug -nologo -v q "$top/src/OrganizerX.vbproj" >/dev/null
bash "$top/printer.sh" || echo "No printer: printing will fail." >&2
mkdir -p "${1:-$top/work}"
cd "${1:-$top/work}"
export MONO_IOMAP=all PATH="$top/stubs/bin:$PATH"
if [ -n "${DISPLAY:-}" ]; then
    exec mono "$top/src/bin/Debug/net48/OrganizerX.exe"
fi
exec xvfb-run -a mono "$top/src/bin/Debug/net48/OrganizerX.exe"

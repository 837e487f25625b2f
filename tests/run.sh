#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono; xvfb-run gives the forms a display.
# Ends with the line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
dotnet build -c Debug -nologo -v q OrganizerX.Tests.vbproj || exit 1
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
results=$(mktemp)
PATH="$PWD/../stubs/bin:$PATH" MONO_IOMAP=all MONO_REGISTRY_PATH="$(mktemp -d)" xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
    bin/Debug/net48/OrganizerX.Tests.dll -noshadow -xml "$results"
python3 - "$results" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find("assembly")
passed, failed = int(a.get("passed")), int(a.get("failed")) + int(a.get("errors", "0"))
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed or not passed else 0)
PY

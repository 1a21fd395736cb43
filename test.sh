#!/usr/bin/env bash
# Builds both programs and the tests, starts the stand-ins, runs the tests under Mono and Xvfb,
# and prints one closing line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
dotnet build tests/SolreRel.Tests.vbproj -nologo -v q || exit 1
[ -f stubs/start.sh ] && { bash stubs/start.sh || exit 1; }
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
xml=$(mktemp --suffix=.xml)
rm -f "$xml"
xvfb-run -a mono "$runner" tests/bin/Debug/net48/SolreRel.Tests.dll -noshadow -parallel none -xml "$xml" "$@"
python3 - "$xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse(sys.argv[1]).getroot().find('assembly')
    p, f = int(a.get('passed')), int(a.get('failed')) + int(a.get('errors', 0))
except Exception:
    p, f = 0, 1
print(f"{p} passed, {f} failed")
sys.exit(1 if f or not p else 0)
PY

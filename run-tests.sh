#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono with a display from Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
need=""
for p in mono-complete xvfb libgdiplus libsqlite3-0 ca-certificates-mono; do dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"; done
if [ -n "$need" ]; then apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null; fi
dotnet build tests/LANTAVAN.Tests.vbproj -c Release -nologo -v q
. ./env.sh
trap "bash $PWD/stubs/services/stop.sh >/dev/null 2>&1 || true; kill \$(jobs -p) 2>/dev/null || true" EXIT
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
cd tests/bin/Release/net48
status=0
mono "$runner" LANTAVAN.Tests.dll -noshadow -parallel none -xml results.xml || status=$?
python3 - <<'PY'
import xml.etree.ElementTree as ET
a = ET.parse('results.xml').getroot().find('assembly')
print(f"{int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {a.get('skipped')} skipped")
PY
exit $status

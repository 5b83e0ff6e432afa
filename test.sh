#!/usr/bin/env bash
# Builds every part and runs all tests under Mono, with Xvfb for the forms and the SQL Server
# stand-in (stubs/sqlserver) on PostgreSQL. Exits non-zero when the build or a test fails.
set -euo pipefail
cd "$(dirname "$0")"
. ./env.sh
install_needs
dotnet build Pflegeprogramm.slnx -nologo -v q -clp:ErrorsOnly
trap stop_services EXIT
start_services --own-display
rm -f .run/results.xml
status=0
mono "$XUNIT" tests/bin/Debug/net48/tests.dll -parallel none -noshadow -xml .run/results.xml "$@" || status=$?
python3 - <<'PY' || true
import xml.etree.ElementTree as ET
a = ET.parse(".run/results.xml").getroot().find("assembly")
print(f"tests: {int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {a.get('skipped')} skipped")
PY
exit $status

#!/usr/bin/env bash
# Builds the program and its tests, and runs the tests under Mono in a virtual X display.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/FENLALOR.Tests/FENLALOR.Tests.vbproj -nologo -v q
cd tests/FENLALOR.Tests/bin/Debug/net48
rm -rf abcd1.mdb results.xml estudo/*_*.RTF materiacriada/*
export MONO_IOMAP=all LANG=pt_BR.UTF-8
# Mono's GDI+ can abort the whole process now and then (a font freed twice): then the run is made again, once.
for try in 1 2; do
  # twm makes a window active, so keys sent with SendKeys reach it, as on a desktop.
  timeout 900 xvfb-run -a bash -c 'twm >/dev/null 2>&1 & sleep 1; exec mono xunit.console.exe FENLALOR.Tests.dll -noshadow -noappdomain -parallel none -xml results.xml' || true
  [ -f results.xml ] && break
  rm -rf abcd1.mdb estudo/*_*.RTF materiacriada/*
done
python3 - <<'PY'
import xml.etree.ElementTree as E
a = E.parse('results.xml').getroot().find('assembly')
print(f"{a.get('passed')} passed, {a.get('failed')} failed, {a.get('skipped')} skipped")
# The results decide: Mono can also hang at exit after writing them, until the timeout stops it.
raise SystemExit(int(a.get('failed')) + int(a.get('errors', '0')) > 0 or int(a.get('passed')) == 0)
PY

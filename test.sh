#!/usr/bin/env bash
# Builds the program and runs all tests under Mono, on a virtual screen, in the Italian culture.
set -euo pipefail
cd "$(dirname "$0")"
rm -rf tests/TestResults
export LANG=it_IT.UTF-8 MONO_IOMAP=all DOTNET_CLI_UI_LANGUAGE=en DOTNET_NOLOGO=1 DOTNET_CLI_TELEMETRY_OPTOUT=1
status=0
# A test that waits longer than 5 minutes (a window left open) ends the run and is named.
xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test tests/PIA.Tests.vbproj --logger "trx;LogFileName=risultati.trx" --blame-hang-timeout 300s --blame-hang-dump-type none "$@" || status=$?
python3 - <<'PY'
import glob, re
for f in glob.glob("tests/TestResults/*.trx"):
    s = open(f, encoding="utf-8").read()
    m = re.search(r'<Counters [^>]*total="(\d+)"[^>]*passed="(\d+)"[^>]*failed="(\d+)"', s)
    if m:
        print(f"{m.group(2)} passed, {m.group(3)} failed")
PY
exit $status

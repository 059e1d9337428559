#!/usr/bin/env bash
# The project's two commands (see README.md):
#   bash jalratix.sh test    builds stubs/, src and tests, starts the stand-ins, runs the tests under mono and Xvfb
#   bash jalratix.sh start   builds, starts the stand-ins, then runs the program under mono on the display (Xvfb where there is none)
set -u
cd "$(dirname "$0")"
ROOT=$PWD
OUT=$ROOT/build
export MONO_IOMAP=all

build() {
  dotnet build stubs/SqlServer/SqlServerStandIn.vbproj -c Release -o "$OUT/stubs/SqlServer" -v:q -nologo || return 1
  dotnet build stubs/WebServices/WebServicesStandIn.vbproj -c Release -o "$OUT/stubs/WebServices" -v:q -nologo || return 1
  dotnet build stubs/Ftp/FtpStandIn.vbproj -c Release -o "$OUT/stubs/Ftp" -v:q -nologo || return 1
  dotnet build tests/JALRATIX.Tests/JALRATIX.Tests.vbproj -c Release -o "$OUT/tests" -v:q -nologo || return 1
}

# The SQL Server stand-in on 127.0.0.1:14330 (App.config points the program at it); it makes each database
# from the shipped schema when its file does not exist yet.
start_standins() {
  local data=$1
  mkdir -p "$data"
  mono "$OUT/stubs/SqlServer/SqlServerStandIn.exe" --port 14330 --data "$data" \
       --schema "$ROOT/src/Database/schema.sql" --schema-iTakeOut "$ROOT/src/Database/iTakeOut.sql" > "$data/sqlserver.log" 2>&1 &
  PIDS="$!"
  # The two SOAP services (127.0.0.1:8091 and :8092) and the update server (FTP on 127.0.0.1:2121).
  mkdir -p "$data/ws" "$data/updates"
  mono "$OUT/stubs/WebServices/WebServicesStandIn.exe" --data "$data/ws" > "$data/ws.log" 2>&1 &
  PIDS="$PIDS $!"
  mono "$OUT/stubs/Ftp/FtpStandIn.exe" --port 2121 --root "$data/updates" > "$data/ftp.log" 2>&1 &
  PIDS="$PIDS $!"
  for port in 14330 8091 8092 2121; do
    for _ in $(seq 50); do (echo > /dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
  done
}

stop_standins() { [ -n "${PIDS:-}" ] && kill $PIDS 2>/dev/null; true; }

case "${1:-}" in
  test)
    build || { echo "0 passed, 1 failed"; exit 1; }
    DATA=$(mktemp -d)
    start_standins "$DATA"
    trap stop_standins EXIT
    RUNNER=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
    export JALRATIX_DATA="$DATA"
    xvfb-run -a -s "-screen 0 1366x768x24" mono "$RUNNER" "$OUT/tests/JALRATIX.Tests.dll" -noshadow -parallel none -xml "$OUT/results.xml" "${@:2}"
    rc=$?
    python3 - "$OUT/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    r = ET.parse(sys.argv[1]).getroot()
    p = sum(int(a.get('passed', 0)) for a in r.iter('assembly')); f = sum(int(a.get('failed', 0)) + int(a.get('errors', 0)) for a in r.iter('assembly'))
    print(f"{p} passed, {f} failed")
except Exception:
    print("0 passed, 1 failed")
PY
    exit $rc ;;
  start)
    build && dotnet build src/JALRATIX.vbproj -c Release -o "$OUT/app" -v:q -nologo || exit 1
    start_standins "${JALRATIX_DATA:-$HOME/.jalratix}"
    trap stop_standins EXIT
    if [ -n "${DISPLAY:-}" ]; then mono "$OUT/app/JALRATIX.exe"
    else xvfb-run -a -s "-screen 0 1366x768x24" mono "$OUT/app/JALRATIX.exe"; fi ;;
  *) echo "usage: bash jalratix.sh test|start"; exit 2 ;;
esac

#!/usr/bin/env bash
# The project's two commands (see README.md):
#   bash jalratix.sh test    builds stubs/, src and tests, starts the stand-ins, runs the tests under mono and Xvfb
#   bash jalratix.sh start   builds, starts the stand-ins, then runs the program under mono on the display (Xvfb where there is none)
set -u
cd "$(dirname "$0")"
ROOT=$PWD
OUT=$ROOT/build
export MONO_IOMAP=all
# The program parses amounts in the culture it formats them in (Common.Constants.defaultCulture, en-AU).
export LANG=en_AU.UTF-8
# The forms scale to their font: fonts.conf gives their Windows fonts Liberation Sans, which measures as they do.
export FONTCONFIG_FILE=$ROOT/fonts.conf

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
  # The two SOAP services (127.0.0.1:8091 and :8092) with the web proxy (:8093) and the update server (FTP on 127.0.0.1:2121).
  mkdir -p "$data/ws" "$data/updates"
  mono "$OUT/stubs/WebServices/WebServicesStandIn.exe" --data "$data/ws" > "$data/ws.log" 2>&1 &
  PIDS="$PIDS $!"
  mono "$OUT/stubs/Ftp/FtpStandIn.exe" --port 2121 --root "$data/updates" > "$data/ftp.log" 2>&1 &
  PIDS="$PIDS $!"
  for port in 14330 8091 8092 8093 2121; do
    for _ in $(seq 50); do (echo > /dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
  done
}

# The till's machine settings (what the installer's frmInstall.createAllRegistry writes to HKLM\Software\POS Inc.),
# with the printers set to the CUPS queues below; Mono keeps that registry under MONO_REGISTRY_PATH.
machine_settings() {
  export MONO_REGISTRY_PATH=$1/registry
  local key="$MONO_REGISTRY_PATH/LocalMachine/software/pos inc."
  [ -f "$key/values.xml" ] && return 0
  mkdir -p "$key"
  { echo "<values>"
    while read -r name value; do echo "<value name=\"$name\" type=\"string\">$value</value>"; done <<'VALUES'
installationStep 2
isSQL 1
cashDrawer Receipt
display 1
exe_path wilplda.dll
interval 300
isHoliday 0
isHolidayBy 0
isMobile 0
onlineID 7500
printer1 Receipt
printer2 Bar
printer3 Pizza
printerA PrinterA
printerB PrinterB
printerC PrinterC
printerD PrinterD
printerE PrinterE
reIns 0
report 54321
serverIP
storeID 0
tillFloat 0
tIp .
VALUES
    echo "</values>"; } > "$key/values.xml"
}

# Every printer name is a CUPS queue that writes a PDF file (cups-pdf: ~/PDF), so a printout can be read.
printers() {
  command -v lpadmin >/dev/null || return 0
  lpstat -r 2>/dev/null | grep -q "scheduler is running" || { cupsd; sleep 1; }
  for q in Receipt Bar Pizza PrinterA PrinterB PrinterC PrinterD PrinterE; do
    lpstat -p "$q" >/dev/null 2>&1 || lpadmin -p "$q" -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
  done
  lpstat -d 2>/dev/null | grep -q Receipt || lpadmin -d Receipt
}

# Where there is no display: an X display of its own (Xvfb) with a window manager on it, as on a desktop
# (matchbox-window-manager: the till's main window fills the screen and gets the focus back after a dialog).
xvfb() {
  d=90; while [ -e /tmp/.X$d-lock ] || [ -e /tmp/.X11-unix/X$d ]; do d=$((d+1)); done
  Xvfb :$d -screen 0 1366x768x24 -nolisten tcp -noreset > "$1/xvfb.log" 2>&1 &
  PIDS="$PIDS $!"; export DISPLAY=:$d
  for _ in $(seq 50); do [ -e /tmp/.X11-unix/X$d ] && break; sleep 0.2; done
  matchbox-window-manager > "$1/wm.log" 2>&1 &
  PIDS="$PIDS $!"
}

stop_standins() { [ -n "${PIDS:-}" ] && kill $PIDS 2>/dev/null; true; }

case "${1:-}" in
  test)
    build || { echo "0 passed, 1 failed"; exit 1; }
    DATA=$(mktemp -d)
    printers; machine_settings "$DATA"
    start_standins "$DATA"
    trap stop_standins EXIT
    RUNNER=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
    export JALRATIX_DATA="$DATA"
    rm -rf "$OUT/results"; mkdir -p "$OUT/results"
    # Each test class runs in a process of its own (the forms' default instances and the shared settings start
    # anew), with a time limit, so one class can't hold up or upset the others. Arguments after "test" go to
    # the runner in one process instead.
    if [ $# -gt 1 ]; then sets=("${*:2}")
    else mapfile -t sets < <(awk '/^Public (NotInheritable )?Class /{c=$NF} /<Fact/ && c!=""{print "-class JALRATIX.Tests." c; c=""}' tests/JALRATIX.Tests/*.vb); fi
    # One X display (Xvfb) for the whole run.
    [ -n "${DISPLAY:-}" ] || xvfb "$DATA"
    n=0
    for set in "${sets[@]}"; do
      n=$((n+1))
      # (Mono may hang winding the test process down after the last test: the run is ended once its runner
      # says it has finished, and counted from its lines)
      mono "$RUNNER" "$OUT/tests/JALRATIX.Tests.dll" -noshadow -parallel none -verbose -xml "$OUT/results/$n.xml" $set > "$OUT/results/$n.log" 2>&1 &
      run=$!
      for _ in $(seq 300); do kill -0 $run 2>/dev/null || break; grep -q "^  Finished: " "$OUT/results/$n.log" && { sleep 3; break; }; sleep 1; done
      kill $run 2>/dev/null; wait $run 2>/dev/null
      cat "$OUT/results/$n.log"
      if [ ! -f "$OUT/results/$n.xml" ]; then
        fin=$(grep -c "\[FINISHED\]" "$OUT/results/$n.log"); fail=$(grep -c "\[FAIL\]" "$OUT/results/$n.log")
        grep -q "^  Finished: " "$OUT/results/$n.log" || { echo "$set: the runner did not finish"; fail=$((fail+1)); }
        echo "<assemblies><assembly passed='$((fin-fail > 0 ? fin-fail : 0))' failed='$fail'/></assemblies>" > "$OUT/results/$n.xml"
      fi
    done
    python3 - "$OUT"/results/*.xml <<'PY'
import sys, xml.etree.ElementTree as ET
p = f = 0
for name in sys.argv[1:]:
    try:
        r = ET.parse(name).getroot()
        p += sum(int(a.get('passed', 0)) for a in r.iter('assembly')); f += sum(int(a.get('failed', 0)) + int(a.get('errors', 0)) for a in r.iter('assembly'))
    except Exception:
        f += 1
print(f"{p} passed, {f} failed")
sys.exit(1 if f or not p else 0)
PY
    exit $? ;;
  start)
    build && dotnet build src/JALRATIX.vbproj -c Release -o "$OUT/app" -v:q -nologo || exit 1
    printers; machine_settings "${JALRATIX_DATA:-$HOME/.jalratix}"
    start_standins "${JALRATIX_DATA:-$HOME/.jalratix}"
    trap stop_standins EXIT
    [ -n "${DISPLAY:-}" ] || xvfb "${JALRATIX_DATA:-$HOME/.jalratix}"
    cd "$OUT/app"
    mono JALRATIX.exe
    # "Update Now" ends the till once its updater (updateJalraTix.exe) runs, and the updater starts the till again:
    # the stand-ins and the display stay while either runs.
    while pgrep -i -g 0 -f "jalratix\.exe" >/dev/null; do sleep 1; done ;;
  *) echo "usage: bash jalratix.sh test|start"; exit 2 ;;
esac

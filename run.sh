#!/bin/sh
# Builds both programs, lays out the run folder run/ and starts a program or the tests in it.
#   ./run.sh destiny    start Destiny (DestinyPRO.exe) under mono on the display
#   ./run.sh viewer     start the Viewer on the captured image in run/
#   ./run.sh test       build and run all tests; ends with "N passed, N failed"
set -e
ROOT=$(cd "$(dirname "$0")" && pwd)
RUN="$ROOT/run"

build() {
    for p in 001_Destiny/tests/DestinyTests.vbproj 002_Viewer/tests/ViewerTests.vbproj stubs/PrintProgram/PrintProgram.vbproj; do
        if [ -f "$ROOT/$p" ]; then dotnet build -nologo -v q "$ROOT/$p"; fi
    done
}

# The code names its files with backslashes; under Mono each is one literal file name in the
# run folder (see README).
layout() {
    mkdir -p "$RUN/bin" "$RUN/Destiny"
    cp "$ROOT"/001_Destiny/src/bin/Debug/*.dll "$ROOT"/001_Destiny/src/bin/Debug/DestinyPRO.exe* "$RUN/"
    cp "$ROOT"/002_Viewer/src/bin/Debug/Viewer.exe* "$RUN/"
    cp "$ROOT/001_Destiny/src/Destiny/SolarTerms.dat" "$RUN/Destiny\\SolarTerms.dat"
    # Mono finds the print program in the run folder and runs it in Destiny/FormN\ by its bare
    # name, so a copy lies in both places.
    for d in "" Form1 Form2 Form3 Form4 Form5 Form6 Form7 Form1BASIC Form3BASIC; do
        f="$RUN/Destiny/$d\\"; [ -z "$d" ] && f="$RUN/"
        mkdir -p "$f"
        cp "$ROOT/stubs/PrintProgram/bin/Debug/PrintProgram.exe" "$f/SINSAE.EXE"
        cp "$ROOT/stubs/PrintProgram/bin/Debug/PrintProgram.exe" "$f/RALSAVO.EXE"
        chmod +x "$f/SINSAE.EXE" "$f/RALSAVO.EXE"
    done
    cp "$ROOT/stubs/xdg-open" "$RUN/bin/xdg-open"
    chmod +x "$RUN"/*.exe "$RUN/bin/xdg-open"
    # Blank placeholder art for every Destiny\*.dll image the code loads.
    for n in al bg chng cy ge1 ge2 na1 na2 na3 na4 na5 na6 na7 nb0 nb1 nb2 nb3 nb4 nb5 nb6 nb7 nb8 nb9 nbb nbd \
             op pi pr1 pr2 pr3 pr4 pr5 pr6 pr7 ra sa ti zoomin zoomout tb1 tb2 tb3 tb4 tb5 tb6 tb2_32 \
             ba1 ba2 ba3 ba4 ba5 ba6 ba7 el1 el2 el3 el4 el5 th1 th2 th3 th4 th5 mb1 mb2 ms1 ms2; do
        cp "$ROOT/stubs/blank.png" "$RUN/Destiny\\$n.dll"
    done
}

display() {
    if [ -z "$DISPLAY" ]; then
        Xvfb :97 -screen 0 1600x1200x24 >/dev/null 2>&1 &
        XVFB=$!
        export DISPLAY=:97
        sleep 1
    fi
}

# The printer: CUPS with a cups-pdf queue as the default printer; pages land in run/PDF.
printer() {
    sed -i "s|^Out .*|Out $RUN/PDF|" /etc/cups/cups-pdf.conf
    mkdir -p /run/cups
    pgrep -x cupsd >/dev/null || cupsd
    until lpstat -r 2>/dev/null | grep -q "scheduler is running"; do sleep 1; done
    if ! lpstat -d 2>/dev/null | grep -q PDF; then
        lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
        lpadmin -d PDF
    fi
}

export PATH="$RUN/bin:$PATH" RUN_FOLDER="$RUN"
case "$1" in
    destiny|viewer)
        build; layout; display; printer
        cd "$RUN"
        if [ "$1" = destiny ]; then mono DestinyPRO.exe; else mono Viewer.exe; fi ;;
    test)
        build; layout; display; printer
        cd "$RUN"
        XUNIT=$(ls "$HOME"/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
        set +e
        timeout 1800 mono "$XUNIT" $(ls "$ROOT"/00*/tests/bin/Debug/*Tests.dll) -parallel none | tee "$RUN/test.log"
        [ -n "$XVFB" ] && kill "$XVFB"
        total=$(grep -o 'Total: *[0-9]*' "$RUN/test.log" | awk '{s+=$2} END {print s+0}')
        bad=$(grep -o 'Errors: *[0-9]*, Failed: *[0-9]*' "$RUN/test.log" | awk -F'[ ,]+' '{s+=$2+$4} END {print s+0}')
        echo "$((total - bad)) passed, $bad failed"
        [ "$bad" -eq 0 ] && [ "$total" -gt 0 ] ;;
    *)
        echo "usage: ./run.sh destiny | viewer | test"; exit 2 ;;
esac

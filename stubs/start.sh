#!/bin/bash
# Start command for BravoFen (001_BravoFenLorsarixRMWebService): builds the program and the
# stand-ins, makes a data folder with the RM stand-in's version table and the LorsarixRR.zip
# (LorsarixRR/LorsarixRR000.exe from stubs/LorsarixRR000), starts the RM web service stand-in on
# a free loopback port, points BravoFen.exe.config at it and runs BravoFen.exe under Xvfb.
#
# Usage: stubs/start.sh [RT_CD CONNECTION_MODE DESKTOP_SHORTCUT_FLG MENU_SHORTCUT_FLG]
#        (default: ABC 1 True True)
# Each message box the program shows is saved as a screenshot in the data folder and waits for
# Enter in this terminal, which answers it with OK. BRAVOFEN_AUTO_OK=1 answers them by itself.
# BRAVOFEN_DATA=folder uses that data folder instead of a new temporary one. HOME is the one the
# program installs under (HOME/Lorsarix; for ASX or "" the parent of BravoFen.exe's folder); set
# it to try a clean one.
set -euo pipefail

HERE=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
ROOT=$(dirname "$HERE")
BIN="$ROOT/001_BravoFenLorsarixRMWebService/src/bin/Debug/net48"

if [ "${1:-}" = "--under-xvfb" ]; then
    # Second half, run by xvfb-run: the program, and the answers to its message boxes.
    shift
    cd "$BIN"
    MONO_IOMAP=all mono BravoFen.exe "$@" &
    PROGRAM=$!
    SHOTS=0
    SPLASH=""
    while kill -0 "$PROGRAM" 2>/dev/null; do
        sleep 0.5
        if [ -z "$SPLASH" ] && [ -n "$(xdotool search --onlyvisible --name "Lorsarix.LorsarixRR\$" 2>/dev/null | head -1)" ]; then
            SPLASH="$BRAVOFEN_DATA/splash.png"
            sleep 0.5
            import -window root "$SPLASH" 2>/dev/null && echo "splash screen: $SPLASH"
        fi
        OK_BUTTON=$(xdotool search --onlyvisible --name '^OK$' 2>/dev/null | head -1 || true)
        if [ -n "$OK_BUTTON" ]; then
            SHOTS=$((SHOTS + 1))
            SHOT="$BRAVOFEN_DATA/messagebox-$SHOTS.png"
            import -window root "$SHOT" 2>/dev/null || true
            if [ "${BRAVOFEN_AUTO_OK:-}" = "1" ]; then
                echo "message box $SHOTS ($SHOT): answered OK"
            else
                echo "message box $SHOTS is open (screenshot: $SHOT): press Enter to answer OK"
                read -r _ || true
            fi
            xdotool key --window "$OK_BUTTON" Return 2>/dev/null
            sleep 1
        fi
    done
    wait "$PROGRAM" || echo "BravoFen.exe exited with $?"
    exit 0
fi

[ $# -gt 0 ] || set -- ABC 1 True True

echo "building BravoFen and the stand-ins"
BUILD_LOG=$(mktemp -t bravofen-build.XXXXXX)
for PROJECT in 001_BravoFenLorsarixRMWebService/src/BravoFenLorsarixRMWebService.vbproj \
               stubs/LorsarixRR000/LorsarixRR000.vbproj \
               stubs/RMWebServiceStub/RMWebServiceStub.vbproj; do
    dotnet build "$ROOT/$PROJECT" -nologo > "$BUILD_LOG" 2>&1 || { cat "$BUILD_LOG"; exit 1; }
done
rm -f "$BUILD_LOG"

DATA="${BRAVOFEN_DATA:-$(mktemp -d -t bravofen-data.XXXXXX)}"
mkdir -p "$DATA"
DATA=$(cd "$DATA" && pwd)
cp "$ROOT/stubs/RMWebServiceStub/data/M075_TRPR_VERSION.xml" "$DATA/"

# The zip is served at application/LorsarixRR.zip and at application/rr/MODE/VERSION/LorsarixRR.zip
# for every row and mode of the version table, so any user and mode finds its newest version;
# LorsarixRR/version.txt in each names the address it was served at.
python3 - "$DATA" "$ROOT/stubs/LorsarixRR000/bin/Debug/net48/LorsarixRR000.exe" <<'EOF'
import os, sys, zipfile
import xml.etree.ElementTree as ET
data, exe = sys.argv[1], sys.argv[2]
app = os.path.join(data, "application")
targets = [app]
for row in ET.parse(os.path.join(data, "M075_TRPR_VERSION.xml")).getroot().findall("M075_TRPR_VERSION"):
    for mode in filter(None, row.findtext("CONNECTION_MODE", "").split(",")):
        targets.append(os.path.join(app, "rr", mode, row.findtext("VERSION")))
for folder in targets:
    os.makedirs(folder, exist_ok=True)
    with zipfile.ZipFile(os.path.join(folder, "LorsarixRR.zip"), "w", zipfile.ZIP_DEFLATED) as z:
        z.write(exe, "LorsarixRR/LorsarixRR000.exe")
        z.writestr("LorsarixRR/version.txt", os.path.relpath(folder, data) + "/LorsarixRR.zip\n")
EOF

PORT=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
mono "$ROOT/stubs/RMWebServiceStub/bin/Debug/net48/RMWebServiceStub.exe" "$PORT" "$DATA" > "$DATA/rmwebservice.log" 2>&1 &
STUB=$!
trap 'kill "$STUB" 2>/dev/null || true' EXIT
for _ in $(seq 1 100); do
    grep -q "^Listening on" "$DATA/rmwebservice.log" && break
    kill -0 "$STUB" 2>/dev/null || { cat "$DATA/rmwebservice.log"; exit 1; }
    sleep 0.1
done
grep -q "^Listening on" "$DATA/rmwebservice.log" || { echo "the RM stand-in did not start"; exit 1; }
echo "RM web service stand-in: http://127.0.0.1:$PORT/RMWebService/ (data: $DATA)"

sed -i -E "s#<value>[^<]*/RMWebService/#<value>http://127.0.0.1:$PORT/RMWebService/#" "$BIN/BravoFen.exe.config"

# The development user ASX and an empty one install under the parent of BravoFen.exe's folder.
case "$1" in ASX|"") INSTALL_ROOT=$(dirname "$BIN") ;; *) INSTALL_ROOT="$HOME/Lorsarix" ;; esac
echo "BravoFen.exe $* (installs under $INSTALL_ROOT)"
touch "$DATA/run.mark"
BRAVOFEN_DATA="$DATA" xvfb-run -a bash "$HERE/start.sh" --under-xvfb "$@"

INSTALLED="$INSTALL_ROOT/LorsarixRR"
if [ -f "$INSTALLED/version.txt" ] && [ "$INSTALLED" -nt "$DATA/run.mark" ]; then
    echo "installed in $INSTALLED from $(cat "$INSTALLED/version.txt")"
fi
if [ "$INSTALLED/LorsarixRR000.args.txt" -nt "$DATA/run.mark" ]; then
    echo "LorsarixRR000.exe started (runs recorded in $INSTALLED/LorsarixRR000.args.txt)"
fi

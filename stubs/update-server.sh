#!/usr/bin/env bash
# Stand-in for the maker's update server: serves MyUpdate.dat ("Update.zip;VERSION") and Update.zip
# (holding the stand-in AutoUpdateSW.exe) over HTTP on 127.0.0.1. Usage: bash stubs/update-server.sh
# [VERSION] [PORT] (defaults 9.9.9.9 8765); prints the URL for UpdatePath.txt as its last line.
set -euo pipefail
VERSION="${1:-9.9.9.9}"
PORT="${2:-8765}"
HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
BIN="$HERE/bin"
DIR="$BIN/update"
PIDFILE="/tmp/update-server-$PORT.pid"
URL="http://127.0.0.1:$PORT/"
log() { echo "update-server.sh: $*" >&2; }

mkdir -p "$BIN"
exec 9>"$BIN/.build.lock"
flock 9
EXE="$BIN/AutoUpdateSW/AutoUpdateSW.exe"
if [ ! -f "$EXE" ] || [ "$HERE/AutoUpdateSW/Program.cs" -nt "$EXE" ]; then
  log "building $EXE"
  dotnet build "$HERE/AutoUpdateSW/AutoUpdateSW.csproj" -c Release -o "$BIN/AutoUpdateSW" -nologo -v q --disable-build-servers >&2
fi

flock -u 9
exec 9>&-

# The served folder: MyUpdate.dat and Update.zip (AutoUpdateSW.exe at the top level).
rm -rf "$DIR"
mkdir -p "$DIR"
printf 'Update.zip;%s\r\n' "$VERSION" >"$DIR/MyUpdate.dat"
python3 - "$EXE" "$DIR/Update.zip" <<'PY'
import sys, zipfile
with zipfile.ZipFile(sys.argv[2], "w", zipfile.ZIP_DEFLATED) as z:
    z.write(sys.argv[1], "AutoUpdateSW.exe")
PY

# Stop an earlier server on this port.
if [ -f "$PIDFILE" ]; then
  pid="$(cat "$PIDFILE")"
  if grep -qa 'http.server' "/proc/$pid/cmdline" 2>/dev/null; then
    log "stopping earlier server $pid"
    kill "$pid" 2>/dev/null || true
    for _ in $(seq 50); do if [ ! -d "/proc/$pid" ]; then break; fi; sleep 0.1; done
  fi
  rm -f "$PIDFILE"
fi

setsid nohup python3 -m http.server "$PORT" --bind 127.0.0.1 --directory "$DIR" \
  </dev/null >"/tmp/update-server-$PORT.log" 2>&1 &
echo $! >"$PIDFILE"
for _ in $(seq 100); do
  python3 -c 'import sys, urllib.request; urllib.request.urlopen(sys.argv[1], timeout=1)' \
    "${URL}MyUpdate.dat" 2>/dev/null && break
  sleep 0.1
done
python3 -c 'import sys, urllib.request; urllib.request.urlopen(sys.argv[1], timeout=1)' "${URL}MyUpdate.dat" 2>/dev/null \
  || { log "the server does not answer, see /tmp/update-server-$PORT.log"; exit 1; }
log "serving $DIR (version $VERSION); pid in $PIDFILE"
echo "$URL"

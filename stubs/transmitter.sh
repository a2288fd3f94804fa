#!/usr/bin/env bash
# Stand-in for a transmitter on a serial cable: socat makes a virtual null-modem cable and the
# stand-in transmitter (Transmitter/) answers on its device end. Usage: bash stubs/transmitter.sh [MODEL] [NAME]
# (defaults HD48S17___ hd48); prints the port for the programs (/tmp/NAME-com) as its last line.
set -euo pipefail
MODEL="${1:-HD48S17___}"
NAME="${2:-hd48}"
HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
BIN="$HERE/bin"
COM="/tmp/$NAME-com" DEV="/tmp/$NAME-dev" PIDS="/tmp/$NAME.pids"
log() { echo "transmitter.sh: $*" >&2; }
mkdir -p "$BIN"

# Build what is missing (or older than its source); the lock serialises calls made at once.
exec 9>"$BIN/.build.lock"
flock 9
if [ ! -f "$BIN/libmodemlines.so" ] || [ "$HERE/modemlines.c" -nt "$BIN/libmodemlines.so" ]; then
  log "building $BIN/libmodemlines.so"
  gcc -shared -fPIC -o "$BIN/libmodemlines.so" "$HERE/modemlines.c" -ldl >&2
fi
EXE="$BIN/Transmitter/Transmitter.exe"
if [ ! -f "$EXE" ] || [ "$HERE/Transmitter/Program.cs" -nt "$EXE" ]; then
  log "building $EXE"
  dotnet build "$HERE/Transmitter/Transmitter.csproj" -c Release -o "$BIN/Transmitter" -nologo -v q --disable-build-servers >&2
fi

flock -u 9
exec 9>&-

# Stop an earlier instance with the same NAME.
if [ -f "$PIDS" ]; then
  for pid in $(cat "$PIDS"); do
    if grep -qaE 'socat|Transmitter\.exe' "/proc/$pid/cmdline" 2>/dev/null; then
      log "stopping earlier process $pid"
      kill "$pid" 2>/dev/null || true
    fi
  done
  for _ in $(seq 50); do
    alive=0
    for pid in $(cat "$PIDS"); do if [ -d "/proc/$pid" ]; then alive=1; fi; done
    if [ $alive = 0 ]; then break; fi
    sleep 0.1
  done
  rm -f "$PIDS"
fi
rm -f "$COM" "$DEV"

# The cable: two linked ptys.
setsid nohup socat -d -d "pty,raw,echo=0,link=$COM" "pty,raw,echo=0,link=$DEV" \
  </dev/null >"/tmp/$NAME.socat.log" 2>&1 &
echo $! >"$PIDS"
for _ in $(seq 100); do [ -e "$COM" ] && [ -e "$DEV" ] && break; sleep 0.05; done
[ -e "$COM" ] && [ -e "$DEV" ] || { log "socat made no ptys, see /tmp/$NAME.socat.log"; exit 1; }

# The transmitter: received lines to /tmp/NAME.log, its answers to /tmp/NAME.answers.log.
setsid nohup mono "$EXE" "$DEV" "$MODEL" </dev/null >"/tmp/$NAME.log" 2>"/tmp/$NAME.answers.log" &
echo $! >>"$PIDS"
for _ in $(seq 200); do grep -q "^transmitter " "/tmp/$NAME.answers.log" 2>/dev/null && break; sleep 0.05; done
grep -q "^transmitter " "/tmp/$NAME.answers.log" || { log "transmitter did not start, see /tmp/$NAME.answers.log"; exit 1; }
log "transmitter $MODEL ready; received lines in /tmp/$NAME.log; pids in $PIDS"
echo "$COM"

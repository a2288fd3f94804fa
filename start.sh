#!/usr/bin/env bash
# Builds and starts one program beside the transmitter stand-in:
#   bash start.sh HD48TCAL [U|A] [lang]      bash start.sh HD9008 [lang]
set -euo pipefail
cd "$(dirname "$0")"
prog="$1"; shift
case "$prog" in
  HD48TCAL) port=$(bash stubs/transmitter.sh HD48S17___ hd48); dir=HD48TCAL/src ;;
  HD9008) port=$(bash stubs/transmitter.sh HD48_17_TL hd9008); dir=HD9008/src ;;
  *) echo "usage: bash start.sh HD48TCAL [U|A] [lang] | HD9008 [lang]" >&2; exit 2 ;;
esac
dotnet build "$dir" -nologo -v q
bin="$dir/bin/Debug/net48"
if [ "$prog" = HD48TCAL ]; then
  # LastCOM.txt points at the stand-in; UpdatePath.txt at the update stand-in's address on this machine.
  mkdir -p "$bin/HD48TCAL_INI"
  echo "$port;115200" > "$bin/HD48TCAL_INI/LastCOM.txt"
  [ -f "$bin/HD48TCAL_INI/UpdatePath.txt" ] || echo "http://127.0.0.1:8765/" > "$bin/HD48TCAL_INI/UpdatePath.txt"
fi
echo "transmitter stand-in on $port; the lines it receives go to ${port%-com}.log"
MONO_IOMAP=all LD_PRELOAD="$PWD/stubs/bin/libmodemlines.so" exec mono "$bin/$prog.exe" "$@"

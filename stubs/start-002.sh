#!/usr/bin/env bash
# Stand-in kit: starts 002_Si3Wave with a stand-in servo driver (two axes, 00 and 01) in one command:
#   stubs/start-002.sh                (on an existing DISPLAY)
#   xvfb-run -a stubs/start-002.sh
# As start-001.sh: builds what is missing, compiles the modem-line preload library, joins a pty linked
# as COM1 in 002's folder to a device end with socat, runs ServoDriverStandIn there, then 002 through
# HostLauncher, with the mail-client and explorer stand-ins of stubs/bin on PATH. In 002's
# communication settings choose COM1 (the automatic scan lists only the machine's real ports).
# Closing 002 stops the rest.
set -eu
STUBS=$(cd "$(dirname "$0")" && pwd)
ROOT=$(dirname "$STUBS")
BIN=$ROOT/002_Si3Wave/src/bin/Debug/net48
out() { echo "$STUBS/$1/bin/Debug/net48/$1.exe"; }

[ -f "$BIN/Si3Wave.exe" ] || dotnet build "$ROOT/002_Si3Wave/src/Si3Wave.vbproj" -nologo -v q
for p in HostLauncher ServoDriverStandIn FlashSelfRewritingGUI; do
    [ -f "$(out $p)" ] || dotnet build "$STUBS/$p/$p.vbproj" -nologo -v q
done
cp "$(out HostLauncher)" "$(out FlashSelfRewritingGUI)" "$BIN/"

TMP=$(mktemp -d)
pids=()
cleanup() { kill "${pids[@]}" 2>/dev/null || true; rm -rf "$TMP" "$BIN/COM1"; }
trap cleanup EXIT
gcc -shared -fPIC -o "$TMP/modemlines.so" "$STUBS/modemlines.c" -ldl

cd "$BIN"
rm -f COM1
socat pty,link=COM1,raw,echo=0 pty,link="$TMP/drive",raw,echo=0 &
pids+=($!)
for _ in $(seq 50); do [ -e COM1 ] && [ -e "$TMP/drive" ] && break; sleep 0.1; done
mono "$(out ServoDriverStandIn)" "$TMP/drive" 00 01 &
pids+=($!)
echo "start-002: COM1 in $BIN; servo driver stand-in (pid $!) on $TMP/drive"
PATH="$STUBS/bin:$PATH" MONO_IOMAP=all LD_PRELOAD="$TMP/modemlines.so" mono HostLauncher.exe Si3Wave.exe "$@"

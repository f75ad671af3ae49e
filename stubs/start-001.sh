#!/usr/bin/env bash
# Stand-in kit: starts 001_EtherCATLinkUnitConsole with its stand-in link unit in one command:
#   stubs/start-001.sh                (on an existing DISPLAY)
#   xvfb-run -a stubs/start-001.sh
# Builds what is not built yet, compiles the modem-line preload library, joins a pty linked as COM1
# in 001's folder to a device end with socat, runs LinkUnitStandIn on that end, then runs 001 through
# HostLauncher, copied beside it with the updater stand-in. Closing 001 stops the rest.
set -eu
STUBS=$(cd "$(dirname "$0")" && pwd)
ROOT=$(dirname "$STUBS")
BIN=$ROOT/001_EtherCATLinkUnitConsole/src/bin/Debug/net48
out() { echo "$STUBS/$1/bin/Debug/net48/$1.exe"; }

[ -f "$BIN/EtherCATLinkUnitConsole.exe" ] || dotnet build "$ROOT/001_EtherCATLinkUnitConsole/src/EtherCATLinkUnitConsole.vbproj" -nologo -v q
for p in HostLauncher LinkUnitStandIn FlashSelfRewritingGUI; do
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
socat pty,link=COM1,raw,echo=0 pty,link="$TMP/unit",raw,echo=0 &
pids+=($!)
for _ in $(seq 50); do [ -e COM1 ] && [ -e "$TMP/unit" ] && break; sleep 0.1; done
mono "$(out LinkUnitStandIn)" "$TMP/unit" &
pids+=($!)
echo "start-001: COM1 in $BIN; link unit stand-in (pid $!) on $TMP/unit"
MONO_IOMAP=all LD_PRELOAD="$TMP/modemlines.so" mono HostLauncher.exe EtherCATLinkUnitConsole.exe "$@"

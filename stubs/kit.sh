# Stand-in kit, sourced by start-001.sh and start-002.sh. Builds what is not built yet, compiles the
# modem-line preload library, joins a pty linked as COM1 in the program's folder to a device end with
# socat, runs the device stand-in on that end, then the program through HostLauncher, copied beside it
# with the updater stand-in (Application.StartupPath is the launcher's folder). Closing the program
# stops the rest. Set before sourcing: PROJ (the program's .vbproj, from the root), EXE, DEVICE (the
# stand-in project) and DEVICE_ARGS (an array).
STUBS=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
ROOT=$(dirname "$STUBS")
BIN=$ROOT/$(dirname "$PROJ")/bin/Debug/net48
out() { echo "$STUBS/$1/bin/Debug/net48/$1.exe"; }

[ -f "$BIN/$EXE" ] || dotnet build "$ROOT/$PROJ" -nologo -v q
for p in HostLauncher "$DEVICE" FlashSelfRewritingGUI; do
    [ -f "$(out "$p")" ] || dotnet build "$STUBS/$p/$p.vbproj" -nologo -v q
done
cp "$(out HostLauncher)" "$(out FlashSelfRewritingGUI)" "$BIN/"

TMP=$(mktemp -d)
pids=()
cleanup() { kill "${pids[@]}" 2>/dev/null || true; rm -rf "$TMP" "$BIN/COM1"; }
trap cleanup EXIT
gcc -shared -fPIC -o "$TMP/modemlines.so" "$STUBS/modemlines.c" -ldl

cd "$BIN"
rm -f COM1
socat pty,link=COM1,raw,echo=0 pty,link="$TMP/device",raw,echo=0 &
pids+=($!)
for _ in $(seq 50); do [ -e COM1 ] && [ -e "$TMP/device" ] && break; sleep 0.1; done
mono "$(out "$DEVICE")" "$TMP/device" "${DEVICE_ARGS[@]}" &
pids+=($!)
echo "COM1 in $BIN; $DEVICE (pid $!) on $TMP/device"
PATH="$STUBS/path:$PATH" MONO_IOMAP=all LD_PRELOAD="$TMP/modemlines.so" mono HostLauncher.exe "$EXE" "$@"

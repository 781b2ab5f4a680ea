#!/bin/bash
# Starts the program against the ALC404 device stand-in: two socat pseudo-terminal pairs, one behind
# the serial port /dev/ttyUSB9 (listed by the program; needs root to create) and one behind the
# USB_HID stand-in (its path in ALC404_USB_PORT), the device stand-in on their far ends, then the
# program. Arguments go to the device stand-in, e.g. `stubs/start.sh -version 30 my.hgm`; without
# a *.hgm it starts from the program's factory defaults (stubs/ALC404Device/defaults.hgm, saved by
# the program).
# Everything started here is stopped when the program exits.
set -eu
cd "$(dirname "$0")/.."

EXE=ALC404/src/bin/Debug/net48/ALC404.exe
DEVICE=stubs/ALC404Device/bin/Debug/net48/ALC404Device.exe
if [ ! -f "$EXE" ] || [ ! -f "$DEVICE" ]; then
    dotnet build ALC404.sln
fi

bash stubs/printer.sh

TMP=$(mktemp -d /tmp/alc404.XXXXXX)
PIDS=()
cleanup() {
    for pid in "${PIDS[@]}"; do kill "$pid" 2>/dev/null || true; done
    rm -rf "$TMP"
}
trap cleanup EXIT

socat pty,raw,echo=0,link=/dev/ttyUSB9 pty,raw,echo=0,link="$TMP/serial-dev" &
PIDS+=($!)
socat pty,raw,echo=0,link="$TMP/usb" pty,raw,echo=0,link="$TMP/usb-dev" &
PIDS+=($!)
for _ in $(seq 50); do
    [ -e /dev/ttyUSB9 ] && [ -e "$TMP/serial-dev" ] && [ -e "$TMP/usb-dev" ] && break
    sleep 0.1
done

SEED=stubs/ALC404Device/defaults.hgm
for arg in "$@"; do case "$arg" in *.hgm) SEED="";; esac; done
mono "$DEVICE" "$@" $SEED "$TMP/serial-dev" "$TMP/usb-dev" &
PIDS+=($!)

# Mono's SerialPort cannot open a pseudo terminal (it sets DTR/RTS, which a pty refuses); the
# preloaded ptyshim lets it, so the program's serial port works. Without gcc only USB works.
PRELOAD=""
if command -v gcc >/dev/null; then
    gcc -shared -fPIC -O2 -o "$TMP/ptyshim.so" stubs/ptyshim.c -ldl && PRELOAD="$TMP/ptyshim.so"
else
    echo "gcc not found: the serial port /dev/ttyUSB9 will not open under Mono; use USB." >&2
fi

if command -v xchm >/dev/null; then
    # Help.ShowHelp hands the viewer "<folder>\Help_CN.chm"; the wrapper turns the backslash.
    cat > "$TMP/help" <<'EOF2'
#!/bin/sh
exec xchm "$(echo "$1" | tr '\\' /)"
EOF2
    chmod +x "$TMP/help"
    export MONO_HELP_VIEWER="$TMP/help"
fi
ALC404_USB_PORT="$TMP/usb" MONO_IOMAP=all LD_PRELOAD="$PRELOAD" mono "$EXE"

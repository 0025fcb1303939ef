#!/bin/bash
# Stand-in for the controller's serial line: a socat pseudo-terminal pair, one end at /dev/ttyUSB0
# (where Mono's SerialPort.GetPortNames looks; $LINE_PORT, with its own $TMPDIR, when several runs
# share a machine), the stand-in controller (stubs/controller) on the other end. Also makes the
# run-time MONO_CONFIG that lets Mono's SerialPort open a pseudo-terminal and maps "kernel32" to
# the ini-file stand-in (stubs/kernel32/ini.c).
#   bash stubs/line.sh                (re)starts the line and the stand-in, says which port to pick
#   bash stubs/line.sh --mono-config  builds the ini library, writes the MONO_CONFIG, prints its path
#   bash stubs/line.sh --stop         stops the line and the stand-in
set -e
here=$(cd "$(dirname "$0")" && pwd)
run=${TMPDIR:-/tmp}/controller-line
port=${LINE_PORT:-/dev/ttyUSB0}
mkdir -p "$run"

if [ "$1" = --mono-config ]; then
    gcc -shared -fPIC -o "$run/libkernel32.so" "$here/kernel32/ini.c"
    helper=$(readlink -f "$(dirname "$(readlink -f "$(command -v mono)")")/../lib/libMonoPosixHelper.so")
    # set_signal (DTR/RTS, refused by a pty) goes to libc abs; once a dllentry is given, every
    # other entry System.dll takes from MonoPosixHelper needs one too.
    entries='<dllentry dll="libc.so.6" name="set_signal" target="abs"/>'
    for e in open_serial read_serial poll_serial write_serial close_serial set_attributes \
             get_bytes_in_buffer discard_buffer get_signals breakprop is_baud_rate_legal \
             CreateZStream CloseZStream Flush ReadZStream WriteZStream CreateNLSocket ReadEvents CloseNLSocket; do
        entries="$entries<dllentry dll=\"$helper\" name=\"$e\" target=\"$e\"/>"
    done
    sed -e "s#\(<dllmap dll=\"MonoPosixHelper\"[^>]*[^/]\) */>#\1>$entries</dllmap>#" \
        -e "s#</configuration>#<dllmap dll=\"kernel32\" target=\"$run/libkernel32.so\"/></configuration>#" \
        /etc/mono/config > "$run/mono.config"
    echo "$run/mono.config"
    exit 0
fi

# Stop what an earlier start left running (socat removes its links when it ends).
for f in "$run"/*.pid; do
    [ -e "$f" ] || continue
    grep -qs "$run/controller-end" "/proc/$(cat "$f")/cmdline" && kill "$(cat "$f")"
    rm -f "$f"
done
while [ -e "$run/controller-end" ]; do sleep 0.1; done
[ "$1" = --stop ] && exit 0

exe=$here/controller/bin/Debug/net48/Controller.exe
if [ -n "$(find "$here/controller" -maxdepth 1 -type f -newer "$exe" 2>/dev/null)" ] || [ ! -e "$exe" ]; then
    dotnet build "$here/controller/Controller.vbproj" >"$run/build.log" 2>&1 || { cat "$run/build.log"; exit 1; }
    touch "$exe"
fi

socat pty,raw,echo=0,link=$port pty,raw,echo=0,link="$run/controller-end" </dev/null >"$run/socat.log" 2>&1 &
echo $! >"$run/socat.pid"
while [ ! -e "$run/controller-end" ]; do sleep 0.1; done
mono "$exe" "$run/controller-end" </dev/null >"$run/controller.log" 2>&1 &
echo $! >"$run/controller.pid"
until grep -q ready "$run/controller.log"; do
    kill -0 $! 2>/dev/null || { cat "$run/controller.log"; exit 1; }
    sleep 0.1
done
echo "Stand-in controller ready: pick port $port"

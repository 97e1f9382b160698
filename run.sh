#!/bin/sh
# ./run.sh test                              builds everything and runs the tests
# ./run.sh start [Form1|Form2|Form3] [--meter READINGS]
#                                            starts a window; with --meter, the meter stand-in
#                                            answers on /dev/ttyACM0 from that readings file (root)
set -e
here=$(cd "$(dirname "$0")" && pwd)
# A copy of Mono's config in which the modem-line call, which a pseudo-terminal refuses
# (DtrEnable, RtsEnable), reports success.
export MONO_CONFIG="${TMPDIR:-/tmp}/cokeoven-mono.config"
sed -E 's|<dllmap dll="MonoPosixHelper"(.*) />|<dllmap dll="MonoPosixHelper"\1><dllentry dll="libMonoPosixHelper.so" name="set_signal" target="is_baud_rate_legal"/></dllmap>|' /etc/mono/config > "$MONO_CONFIG"
command=$1
[ $# -gt 0 ] && shift
case "$command" in
test)
    exec dotnet test "$here/CokeOven.slnx" ;;
start)
    form= readings=
    while [ $# -gt 0 ]; do
        case "$1" in
        --meter) readings=$(realpath "$2"); shift ;;
        *) form=$1 ;;
        esac
        shift
    done
    dotnet build "$here/CokeOven.slnx" -nologo -v q
    if [ -n "$readings" ]; then
        socat PTY,link=/dev/ttyACM0,raw,echo=0 EXEC:"mono $here/stubs/Meter/bin/Debug/net48/Meter.exe $readings" &
        meter=$!
        trap 'kill $meter' EXIT
        while [ ! -e /dev/ttyACM0 ]; do sleep 0.1; done
    fi
    mono "$here/src/bin/Debug/net48/CokeOven.exe" $form ;;
*)
    sed -n '2,5s/^# //p' "$0"; exit 2 ;;
esac

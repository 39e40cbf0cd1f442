#!/usr/bin/env bash
# STAND-INs for the devices, which are not here: the tester and switch matrix units
# (DeviceStandIn), the OTHER GPIB adapter's library (native/libgpib-32.so), and eight RS232 ports
# /dev/ttyUSB40 to /dev/ttyUSB47: pseudo-terminals made by Debian's socat, each joined to a slot of
# the stand-in, with native/ptyserial.so to load into the program with LD_PRELOAD.
# Source it as root:  . stubs/devices.sh [BASEPORT [TESTERMODEL [SWITCHMODEL]]]
# It exports GPIB_STANDIN, LD_LIBRARY_PATH and JALNETIX_PRELOAD for the program.
base=${1:-5000}
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
gcc -shared -fPIC -O2 -o "$stubs/native/libgpib-32.so" "$stubs/native/gpib32.c" || return 1
gcc -shared -fPIC -O2 -o "$stubs/native/ptyserial.so" "$stubs/native/ptyserial.c" -ldl || return 1
dotnet build "$stubs/DeviceStandIn/DeviceStandIn.vbproj" -v q -nologo >/dev/null || return 1
mono "$stubs/DeviceStandIn/bin/Debug/net48/DeviceStandIn.exe" "${2:-v63}" "${3:-964}" "$stubs/DeviceStandIn/dut.txt" "$base" >"${TMPDIR:-/tmp}/jalnetix-devices.log" 2>&1 &
standin_pids=$!
for k in 0 1 2 3 4 5 6 7; do
    # Each loop ends the socat it runs when it is ended itself. It holds the terminal open itself, so
    # that the port stays in place while the program has it closed, as a real port does.
    (trap 'kill $socat_pid 2>/dev/null; exit' TERM
     port=/dev/ttyUSB$((40 + k))
     while true; do socat PTY,link=$port,rawer,echo=0,wait-slave TCP:127.0.0.1:$((base + 64 + k)) 2>/dev/null & socat_pid=$!
         until [ -e $port ]; do sleep 0.05; done; exec 3<$port; wait $socat_pid; exec 3<&-; sleep 0.1; done) &
    standin_pids="$standin_pids $!"
done
for i in $(seq 100); do [ -e /dev/ttyUSB47 ] && break; sleep 0.1; done
export GPIB_STANDIN=127.0.0.1:$base LD_LIBRARY_PATH="$stubs/native${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}" JALNETIX_PRELOAD="$stubs/native/ptyserial.so"
stop_devices() { kill $standin_pids 2>/dev/null; }

#!/bin/bash
# Starts the station stand-in on /dev/ttyUSB0 and then galvoMex.
#   bash stubs/start.sh                     station + galvoMex
#   bash stubs/start.sh bootloader m644p    station in AVR109 bootloader mode (m644p or m32) + galvoMex
#   bash stubs/start.sh station [...]       the station alone (for the tests)
# The S88 contacts come from stubs/s88.txt ("module: contact contact ..."); the station logs
# every command to stubs/station.log. Without a display galvoMex runs under Xvfb.
set -e
here=$(cd "$(dirname "$0")" && pwd)
root=$(dirname "$here")
mode=${1:-all}
cd "$here"
[ ptymodem.so -nt ptymodem.c ] || gcc -shared -fPIC -O2 -o ptymodem.so ptymodem.c -ldl
[ station/bin/Debug/Station.exe -nt station/Station.vb ] || dotnet build -nologo -v q station/Station.vbproj >/dev/null
[ -f s88.txt ] || printf '1: \n' > s88.txt

pkill -f "socat .*ttyUSB0" 2>/dev/null || true
pkill -f "ttyUSB0-holder" 2>/dev/null || true
sleep 0.3
if [ "$1" = "bootloader" ]; then args="bootloader ${2:-m644p}"; else args="$here/s88.txt"; fi
socat PTY,link=/dev/ttyUSB0,raw,echo=0 EXEC:"mono $here/station/bin/Debug/Station.exe $args" >/dev/null 2>>"$here/station.log" &
for i in $(seq 50); do [ -e /dev/ttyUSB0 ] && break; sleep 0.1; done
# Holds the line open, so that socat does not end when galvoMex closes the port.
bash -c 'exec -a ttyUSB0-holder sleep infinity' 3<>/dev/ttyUSB0 >/dev/null 2>&1 &
[ "$mode" = "station" ] && exit 0

dotnet build -nologo -v q "$root/src/galvoMex.vbproj" >/dev/null
export PATH="$here/bin:$PATH" MONO_IOMAP=all LD_PRELOAD="$here/ptymodem.so"
cd "$root/src/bin/Debug"
if [ -z "$DISPLAY" ]; then exec xvfb-run -a -s "-screen 0 1400x1000x24" mono galvoMex.exe; fi
exec mono galvoMex.exe

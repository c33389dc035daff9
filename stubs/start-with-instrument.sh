#!/bin/sh
# Starts the program against the instrument stand-in on a socat line (choose port 1, slave 1).
# Lines typed here (ADDRESS=VALUE) set the stand-in's registers; Ctrl-C stops the stand-in and
# Enter starts it again; Ctrl-D ends.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/src/QuaneFen.vbproj" -v q
dotnet build "$root/stubs/Instrument/Instrument.vbproj" -v q

cd "$root/src/bin/Debug/net48"
rm -f COM1 INSTRUMENT
socat pty,link=COM1,raw,echo=0 pty,link=INSTRUMENT,raw,echo=0 &
line=$!
sleep 1
"$root/stubs/mono-pty.sh" mono QuaneFen.exe &
trap 'kill $line 2>/dev/null' EXIT
trap 'true' INT

# Example readings: oxygen, oven, ambient, MSRS volts, pressure, flow; firmware 150; setup values
while :; do
    "$root/stubs/mono-pty.sh" mono "$root/stubs/Instrument/bin/Debug/net48/Instrument.exe" ./INSTRUMENT \
        256=20.95 258=750.0 260=23.5 262=1.2 264=1013.2 266=0.8 268=16 269=32768 270=150 \
        304=750.0 280=0.0 282=25.0 284=0.0 286=100.0 288=19.5 290=23.0 || true
    echo "Instrument stand-in stopped: Enter starts it again, Ctrl-D ends."
    read -r answer || break
done

#!/bin/sh
# Builds the native device stand-ins into the folder given (default: ../../bin), under the names
# Mono looks for beside the exe.
set -e
cd "$(dirname "$0")"
out=${1:-../../bin}
mkdir -p "$out"
for pair in watchdog:WatchDog digital:Digital gpio:GPIO cashdrawer:CashDrawer \
            "hwmonitor:Hardware Monitor" battery:SBS_Battery multilangxml:multilangXML; do
    gcc -shared -fPIC -O2 -Wall -o "$out/lib${pair#*:}.so" "${pair%%:*}.c"
done
gcc -shared -fPIC -O2 -Wall -o "$out/libptymodem.so" ../serial/ptymodem.c -ldl

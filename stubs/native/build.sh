#!/bin/sh
# Builds the native device stand-ins into the folder given (default: ../../bin), under the names
# Mono looks for beside the exe.
set -e
out=${1:-$(dirname "$0")/../../bin}
mkdir -p "$out"
out=$(cd "$out" && pwd)
cd "$(dirname "$0")"
for pair in watchdog:WatchDog digital:Digital gpio:GPIO cashdrawer:CashDrawer \
            "hwmonitor:Hardware Monitor" battery:SBS_Battery multilangxml:multilangXML; do
    gcc -shared -fPIC -O2 -Wall -o "$out/lib${pair#*:}.so" "${pair%%:*}.c"
done
gcc -shared -fPIC -O2 -Wall -o "$out/libptymodem.so" ../serial/ptymodem.c -ldl

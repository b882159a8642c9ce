#!/bin/sh
# Virtual serial ports, the stand-in for the terminal's COM ports: each pair that socat makes is
# a port /dev/ttyUSB<N> that the program lists and opens, and its peer end /tmp/norvavio-peer<N>
# that a tester, or a device stand-in such as VfdStandIn, reads and writes.
# Usage: vports.sh [N ...]   (default 70 71 72); the pairs last until socat is killed.
[ $# -gt 0 ] || set -- 70 71 72
for n in "$@"; do
    [ -e "/dev/ttyUSB$n" ] && continue
    socat "pty,raw,echo=0,link=/dev/ttyUSB$n" "pty,raw,echo=0,link=/tmp/norvavio-peer$n" &
done
for n in "$@"; do
    i=0
    while [ ! -e "/dev/ttyUSB$n" ] || [ ! -e "/tmp/norvavio-peer$n" ]; do
        i=$((i + 1)); [ $i -gt 50 ] && { echo "vports: /dev/ttyUSB$n did not appear" >&2; exit 1; }
        sleep 0.1
    done
done

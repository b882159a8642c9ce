#!/bin/sh
# Starts NorvaVio under Mono in its working folder bin/ (built first where it is missing), with the
# virtual serial ports of stubs/serial; under Xvfb where there is no display.
set -e
cd "$(dirname "$0")"
if [ ! -f bin/NorvaVio.exe ] || [ ! -f bin/VfdStandIn.exe ]; then
    dotnet build src/NorvaVio.vbproj -nologo -v q
    dotnet build stubs/VfdStandIn/VfdStandIn.vbproj -nologo -v q
    stubs/native/build.sh bin
fi
stubs/serial/vports.sh
cd bin
# The preloaded library lets Mono's SerialPort open the virtual ports (see stubs/serial/ptymodem.c).
if [ -n "$DISPLAY" ]; then
    exec env LD_PRELOAD="$PWD/libptymodem.so" mono NorvaVio.exe
fi
exec xvfb-run -a -s "-screen 0 1280x1024x24" env LD_PRELOAD="$PWD/libptymodem.so" mono NorvaVio.exe
